using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("923470D8-25F9-4CE3-924B-9346AFE539DB")]
    public enum CrystalExportFormat
    {
        /// <summary>
        /// Thirty-one values numbered by position from 1, so ReportDefinitionFormat is 1 and
        /// PDFFormat is 31.
        /// </summary>
        ReportDefinitionFormat = 1,
        CrystalReportsFormat,
        DataInterChangeFormat,
        WordForWindowsFormat,
        RecordStyleFormat,
        CommaSeparatedFormat,
        TabSeparatedFormat,
        CharacterSeparatedFormat,
        TextFormat,
        PaginatedTextFormat,
        TabSeparatedTextFormat,
        LotusWKSFormat,
        LotusWK1Format,
        LotusWK3Format,
        Excel21Format,
        Excel30Format,
        Excel40Format,
        Excel50Format,
        Excel50TabFormat,
        HTMLFormat3,
        HTMLExplorer2Format,
        HTMLNetscape2Format,
        HTML32ExtFormat,
        HTML32StdType,
        RichTextFormat,
        Excel70Format,
        Excel70TabFormat,
        Excel80Format,
        Excel80TabFormat,
        /// <summary>
        /// Inserting a member in the middle would renumber every later member, changing values
        /// already stored or passed across COM.
        /// </summary>
        XMLFormat,
        PDFFormat
    }
}
