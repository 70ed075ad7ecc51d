// Stand-in for the host program's start: loads the data file, creates the plug-in by its ProgId as
// the host does, shows its header, starts it and runs until its last window closes.
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace NORLETEC
{
    public static class Program
    {
        const string PluginProgId = "EFTOMatic.cEFTPlugin";

        [STAThread]
        public static int Main(string[] args)
        {
            if (args.Length != 1) { Console.Error.WriteLine("usage: HostStandIn.exe <data file>"); return 2; }
            HostData.Load(args[0]);

            var plugin = CreateByProgId(PluginProgId);
            if (plugin == null) { Console.Error.WriteLine("No class with ProgId " + PluginProgId + " beside " + Assembly.GetEntryAssembly().Location); return 1; }

            var header = (IBBHeaderInfo)plugin;
            Console.WriteLine("Caption: " + header.Caption);
            Console.WriteLine("Description: " + header.Description);
            Console.WriteLine("Name: " + header.Name);
            Console.WriteLine("Group: " + header.Group);
            Console.WriteLine("Image: " + header.Image);
            Console.WriteLine("ValidForSystemState: " + ((IBBHeaderInfoEX)plugin).ValidForSystemState);

            var hosted = (IBBHostedPlugin)plugin;
            hosted.OnInit(new HostedApp());
            _ = hosted.URL; // reading URL opens the plug-in's main window
            Application.Run(new OpenFormsContext());

            hosted.OnClosedown();
            return 0;
        }

        // COM would find the class through the registry; here the assemblies beside this program are searched.
        static object CreateByProgId(string progId)
        {
            foreach (var file in Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.dll"))
            {
                Type[] types;
                try { types = Assembly.LoadFrom(file).GetTypes(); }
                catch (Exception e) when (e is BadImageFormatException || e is ReflectionTypeLoadException) { continue; }
                var type = types.FirstOrDefault(t => t.GetCustomAttribute<ProgIdAttribute>()?.Value == progId);
                if (type != null) return Activator.CreateInstance(type);
            }
            return null;
        }

        // Ends the message loop once no window of the plug-in is left open and undisposed (Mono keeps a form
        // closed from its own Load in OpenForms, disposed).
        class OpenFormsContext : ApplicationContext
        {
            readonly Timer timer = new Timer { Interval = 200 };

            public OpenFormsContext()
            {
                timer.Tick += (s, e) => { if (!Application.OpenForms.Cast<Form>().Any(f => !f.IsDisposed)) { timer.Stop(); ExitThread(); } };
                timer.Start();
            }
        }
    }
}
