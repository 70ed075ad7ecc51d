/*
 * Printer settings get codes that are mostly single bits (1, 2, 4 up to 65536), alongside -1 for
 * DeviceName, 0 for DevModeStructure and 800 for SpecVersion.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("A5EE8B67-D289-11D3-90B6-00C04F37AA48")]
    public enum EPrinterInfoFields
    {

        /// <summary>
        /// Read as unsigned, -1 is the largest value, so Enum.GetValues lists DeviceName last, not
        /// first.
        /// </summary>
        PrinterInfoFields_DeviceName = -1,

        PrinterInfoFields_Collate = 32768,

        PrinterInfoFields_Color = 2048,

        PrinterInfoFields_Copies = 256,

        PrinterInfoFields_DefaultSource = 512,

        PrinterInfoFields_Duplex = 4096,

        PrinterInfoFields_FormName = 65536,

        PrinterInfoFields_Orientation = 1,

        PrinterInfoFields_PaperLength = 4,

        PrinterInfoFields_PaperSize = 2,

        PrinterInfoFields_PaperWidth = 8,

        PrinterInfoFields_PrintQuality = 1024,

        PrinterInfoFields_Scale = 16,

        /// <summary>
        /// 800 is not a single bit: it equals 512 + 256 + 32, so when values are ORed it shares
        /// bits with DefaultSource and Copies.
        /// </summary>
        PrinterInfoFields_SpecVersion = 800,

        PrinterInfoFields_TTOption = 16384,

        PrinterInfoFields_YResolution = 8192,

        /// <summary>
        /// Because 0 is named here, default(EPrinterInfoFields) equals DevModeStructure.
        /// </summary>
        PrinterInfoFields_DevModeStructure = 0,
    }
}
