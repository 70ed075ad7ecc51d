// Stand-in for the host's report renderer: writes a plain PDF that lists a record's fields, with
// PDFsharp and a TrueType font found on this machine.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using PdfSharp.Drawing;
using PdfSharp.Fonts;
using PdfSharp.Pdf;

namespace NORLETEC
{
    public static class RecordPdf
    {
        public static void Write(string fileName, string title, IEnumerable<KeyValuePair<string, object>> fields)
        {
            // The resolver has to be in place before the first XFont is made, because PDFsharp
            // resolves a font when the font is created.
            SystemFontResolver.Use();
            var doc = new PdfDocument();
            doc.Info.Title = title;
            var head = new XFont("DejaVu Sans", 14, XFontStyleEx.Bold);
            var body = new XFont("DejaVu Sans", 10, XFontStyleEx.Regular);
            XGraphics g = null;
            double y = 0, bottom = 0;
            foreach (var line in new[] { new KeyValuePair<string, object>(null, title) }.Concat(fields))
            {
                if (g == null || y > bottom)
                {
                    g?.Dispose();
                    var page = doc.AddPage();
                    g = XGraphics.FromPdfPage(page);
                    y = 50; bottom = page.Height.Point - 50;
                }
                if (line.Key == null) { g.DrawString(title, head, XBrushes.Black, 50, y); y += 28; continue; }
                g.DrawString(line.Key + ":", body, XBrushes.Black, 50, y);
                g.DrawString(Convert.ToString(line.Value), body, XBrushes.Black, 230, y);
                y += 15;
            }
            g.Dispose();
            doc.Save(fileName);
        }
    }

    // PDFsharp finds no fonts by itself outside Windows: every family maps to a TTF of this machine.
    public class SystemFontResolver : IFontResolver
    {
        static readonly object Gate = new object();
        readonly Dictionary<string, string> files = new Dictionary<string, string>();

        public static void Use()
        {
            lock (Gate) if (GlobalFontSettings.FontResolver == null) GlobalFontSettings.FontResolver = new SystemFontResolver();
        }

        public SystemFontResolver()
        {
            var dirs = new[] { Environment.GetFolderPath(Environment.SpecialFolder.Fonts), "/usr/share/fonts", "/usr/local/share/fonts" };
            foreach (var f in dirs.Where(d => d != "" && Directory.Exists(d)).SelectMany(d => Directory.GetFiles(d, "*.ttf", SearchOption.AllDirectories)))
                if (!files.ContainsKey(Path.GetFileNameWithoutExtension(f).ToLowerInvariant())) files.Add(Path.GetFileNameWithoutExtension(f).ToLowerInvariant(), f);
        }

        public FontResolverInfo ResolveTypeface(string familyName, bool bold, bool italic)
        {
            foreach (var face in new[] { "dejavusans", "arial", "liberationsans-regular" })
            {
                var styled = face + (bold && italic ? "-boldoblique" : bold ? "-bold" : italic ? "-oblique" : "");
                if (files.ContainsKey(styled)) return new FontResolverInfo(styled);
                if (files.ContainsKey(face)) return new FontResolverInfo(face, bold, italic);
            }
            return files.Count > 0 ? new FontResolverInfo(files.Keys.First(), bold, italic) : null;
        }

        public byte[] GetFont(string faceName) => File.ReadAllBytes(files[faceName]);
    }
}
