/*
 * Declares the numeric codes this program exchanges through COM: chart appearance and chart kinds,
 * report line and data-source kinds, table field and child numbers, preference keys, legend items
 * and tab bit masks, plus one printer-settings structure. No methods are declared, and every type
 * carries a GuidAttribute so its identity in exported COM type information stays fixed. Chart
 * subtype numbers come in blocks of ten whose tens digit equals the matching basic chart type
 * value. The enums named TabBits, and EAFNProductFlags, use powers of two so several values fit in
 * one integer. DevModeReports is laid out sequentially with four-byte packing so it can be passed
 * by value to native code.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    
    /// <summary>
    /// Tell the graph how to draw the marker sizes.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("027E220D-79FE-4C34-AA9A-EE87F7FEBEC7")]
    public enum CrystalGraphMarkerSize
    {
        
        /// <summary>
        /// Values run 0 through 4 with no gaps, so a zero-initialized field of this type reads as
        /// GraphMarkerSize_Small.
        /// </summary>
        GraphMarkerSize_Small = 0,
        
        GraphMarkerSize_MediumSmall = 1,
        
        GraphMarkerSize_Medium = 2,
        
        GraphMarkerSize_MediumLarge = 3,
        
        GraphMarkerSize_Large = 4,
    }
    
    /// <summary>
    /// Tell the graph how to format its numbers.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("927F50C0-BC22-48E4-831C-1F39347D13C0")]
    public enum CrystalGraphNumberFormat
    {
        
        /// <summary>
        /// Eight formats numbered 0 through 7. The plain and percent runs line up, so adding 5 to a
        /// plain format gives the percent format with the same decimals: OneDecimal 1 + 5 = 6,
        /// PercentOneDecimal. Currency has only the no-decimal and two-decimal forms at 3 and 4.
        /// NoDecimal is 0 and so is also the default of the type.
        /// </summary>
        GraphNumberFormat_NoDecimal = 0,
        
        GraphNumberFormat_OneDecimal = 1,
        
        GraphNumberFormat_TwoDecimal = 2,
        
        GraphNumberFormat_CurrencyNoDecimal = 3,
        
        GraphNumberFormat_CurrencyTwoDecimal = 4,
        
        GraphNumberFormat_PercentNoDecimal = 5,
        
        GraphNumberFormat_PercentOneDecimal = 6,
        
        GraphNumberFormat_PercentTowDecimal = 7,
    }
    
    /// <summary>
    /// Tell the graph how to draw the pie.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("88BE7FBD-12D1-4B28-AEDE-ECBDC9D77BAB")]
    public enum CrystalGraphPieSize
    {
        
        /// <summary>
        /// Values rise in steps of 16 from 0 to 64, and the numbers in between have no member.
        /// PieSize_Maximum is 0, which makes it the default of the type as well.
        /// </summary>
        PieSize_Maximum = 0,
        
        PieSize_Large = 16,
        
        PieSize_Average = 32,
        
        PieSize_Small = 48,
        
        PieSize_Minimum = 64,
    }
    
    /// <summary>
    /// Each subtype number is its chart family times ten plus a variant index, so integer division
    /// by ten gives the CrystalGraphTypes2 value of the same family: Line_WithMarkers is 13, and 13
    /// / 10 = 1 = LineChart. Families hold between two and six variants, so most blocks of ten have
    /// unnamed numbers.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E8E4AB63-5DCB-4B5B-B01A-F98BDC1F0200")]
    public enum CrystalGraphSubTypes
    {
        /// Bar Charts:
        Bar_SideBySide = 0,
        
        Bar_Stacked = 1,
        
        Bar_Percent = 2,
        
        /// <summary>
        /// Bar variants 3 through 5 repeat 0 through 2 in the same order, so subtracting 3 from a
        /// Faked3D bar value gives its flat form: Bar_Faked3DStacked 4 - 3 = 1, Bar_Stacked.
        /// </summary>
        Bar_Faked3dSidebyside = 3,
        
        Bar_Faked3DStacked = 4,
        
        Bar_Faked3DPercent = 5,
        
        /// Line Charts
        Line_Regular = 10,
        
        Line_Stacked = 11,
        
        Line_Percent = 12,
        
        /// <summary>
        /// Marker variants 13 through 15 follow 10 through 12 in the same order, so
        /// Line_StackedWithMarkers 14 is Line_Stacked 11 plus 3.
        /// </summary>
        Line_WithMarkers = 13,
        
        Line_StackedWithMarkers = 14,
        
        Line_PercentWithMarkers = 15,
        
        /// Area Charts
        Area_Absolute = 20,
        
        Area_Stacked = 21,
        
        Area_Percent = 22,
        
        /// <summary>
        /// As with the bar block, subtracting 3 from a Faked3D area value gives the flat area
        /// variant: 24 - 3 = 21, Area_Stacked.
        /// </summary>
        Area_Faked3DAbsolute = 23,
        
        Area_Faked3DStacked = 24,
        
        Area_Faked3DPercent = 25,
        
        /// Pie Charts
        Pie_Regular = 30,
        
        Pie_Faked3DRegular = 31,
        
        Pie_MultiplePieChart = 32,
        
        Pie_MultipleProportional = 33,
        
        /// DoughNut Charts
        DoughNut_Regular = 40,
        
        DoughNut_Multiple = 41,
        
        DoughNut_MultipleProportional = 42,
        
        /// 3DRiser Charts
        ThreeDRiser_Regular = 50,
        
        ThreeDRiser_Pyramid = 51,
        
        ThreeDRiser_Doctagon = 52,
        
        ThreeDRiser_CutCorner = 53,
        
        /// 3DSurface Charts
        ThreeDSurface_Regular = 60,
        
        ThreeDSurface_WithSideChart = 61,
        
        ThreeDSurface_Honeycomb = 62,
        
        /// Scatter Charts
        Scatter_XY = 70,
        
        /// <summary>
        /// In the scatter block the odd values 71 and 73 are the dual-axis forms of the even values
        /// 70 and 72 just before them.
        /// </summary>
        Scatter_XYDualAxis = 71,
        
        Scatter_XYWithLabel = 72,
        
        Scatter_XYDualAxisWithLabel = 73,
        
        /// Radar Charts
        Radar_Regular = 80,
        
        Radar_Stacked = 81,
        
        Radar_DualAxis = 82,
        
        /// Bubble Charts
        Bubble_Regular = 90,
        
        Bubble_DualAxis = 91,
        
        /// Stock Charts
        Stock_HighLow = 100,
        
        /// <summary>
        /// Stock values pair up the same way: each odd value (101, 103, 105) is the DualAxis form
        /// of the even value just below it.
        /// </summary>
        Stock_HighLowDualAxis = 101,
        
        Stock_HighLowOpen = 102,
        
        Stock_HighLowOpenDualAxis = 103,
        
        Stock_HighLowOpenClose = 104,
        
        Stock_HighLowOpenCloseDualAxis = 105,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("C37A871F-4AC6-424C-A5D0-D52961F188B7")]
    public enum CrystalGraphTextTypes
    {
        
        /// <summary>
        /// Eight text kinds numbered 0 through 7. The axis titles sit at 5, 6 and 7 in X, Y, Z
        /// order, and the title at 0 is the default of the type.
        /// </summary>
        GraphTextType_Title = 0,
        
        GraphTextType_SubTitle = 1,
        
        GraphTextType_FootNote = 2,
        
        GraphTextType_SeriesTitle = 3,
        
        GraphTextType_GroupTitle = 4,
        
        GraphTextType_XAxisTitle = 5,
        
        GraphTextType_YAxisTitle = 6,
        
        GraphTexttype_ZAxisTitle = 7,
    }
    
    /// <summary>
    /// The basic graph types for charts
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("57F4E7F9-AA36-4A78-8D5C-91AAAA56EE7D")]
    public enum CrystalGraphTypes2
    {
        
        /// <summary>
        /// Values 0 through 10 equal CrystalGraphSubTypes values divided by ten, for example
        /// Stock_HighLowOpenClose 104 / 10 = 10 = StockChart. The largest subtype, 105, divides
        /// down to 10, so no subtype maps onto UserDefined 50 or UnKnown 100.
        /// </summary>
        BarChart = 0,
        
        LineChart = 1,
        
        AreaChart = 2,
        
        PieChart = 3,
        
        DoughNutChart = 4,
        
        ThreeDRiserChart = 5,
        
        ThreeDSurfaceChart = 6,
        
        ScatterChart = 7,
        
        RadarChart = 8,
        
        BubbleChart = 9,
        
        StockChart = 10,
        
        UserDefined = 50,
        
        UnKnown = 100,
    }
    
    /// <summary>
    /// Tell the graph how to draw the graph.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2DE1A1F4-69FF-4973-BD3B-ED3C0D62897E")]
    public enum CrystalGraphViewingAngle
    {
        
        /// <summary>
        /// Sixteen angles numbered 1 through 16. Numbering starts at 1, so the default value 0 of
        /// this type names no angle.
        /// </summary>
        GraphViewingAngle_Standard = 1,
        
        GraphViewingAngle_Tall = 2,
        
        GraphViewingAngle_TopView = 3,
        
        GraphViewingAngle_DistortedView = 4,
        
        GraphViewingAngle_ShortView = 5,
        
        GraphViewingAngle_GroupEye = 6,
        
        GraphViewingAngle_GroupEmphasis = 7,
        
        GraphViewingAngle_FewSeries = 8,
        
        GraphViewingAngle_FewGroups = 9,
        
        GraphViewingAngle_DistortedStd = 10,
        
        GraphViewingAngle_ThickGroup = 11,
        
        GraphViewingAngle_ShorterView = 12,
        
        GraphViewingAngle_ThickSeries = 13,
        
        GraphViewingAngle_ThickStdView = 14,
        
        GraphViewingAngle_BirdsEyeView = 15,
        
        GraphViewingAngle_MaxView = 16,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("531BB975-93DD-414C-B7F7-4F4F6A890AE3")]
    public enum CrystalLineLength
    {
        
        /// <summary>
        /// SpanSection is the only negative value in this enum. CustomValue is 0 and so is also the
        /// default of the type.
        /// </summary>
        CrystalLineStyle_SpanSection = -1,
        
        CrystalLineStyle_CustomValue = 0,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("DBD63DFB-DA57-48E2-94C2-AE674B3B051A")]
    public enum CrystalLineOrientation
    {
        
        /// <summary>
        /// Orientations start at 1, so a zero in a field of this type names neither horizontal nor
        /// vertical.
        /// </summary>
        CrystalLineType_Horizontal = 1,
        
        CrystalLineType_Vertical = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("4540271A-9D25-4D11-8E2B-189F03D86E42")]
    public enum CrystalLineStyle
    {
        
        /// <summary>
        /// None is 0, so a zero-initialized line style reads as no line. The drawn styles follow at
        /// 1 through 4.
        /// </summary>
        CrystalLineStyle_None = 0,
        
        CrystalLineStyle_Single = 1,
        
        CrystalLineStyle_Double = 2,
        
        CrystalLineStyle_Dashed = 3,
        
        CrystalLineStyle_Dotted = 4,
    }
    
    /// <summary>
    /// Tell DRAVERIX what kind of API we are talking  to.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("64035790-5EE5-11D3-BD2F-00E0290E10D2")]
    public enum CrystalReportTypes
    {
        
        /// <summary>
        /// The five data-source kinds run 0 through 4. Access_TempTable is 0, so it is what a field
        /// of this type holds if it is never assigned.
        /// </summary>
        Access_TempTable = 0,
        
        ODBC = 1,
        
        Access_Regular = 2,
        
        ActiveDataSource = 3,
        
        OleDB = 4,
    }
    
    /// <summary>
    /// used directly in a call to a windows api.  api data structure that holds the current information about
    /// the printer's capabilities and contraints
    /// </summary>
    [System.Runtime.InteropServices.StructLayoutAttribute(System.Runtime.InteropServices.LayoutKind.Sequential, Pack=4)]
    [System.Runtime.InteropServices.GuidAttribute("8775E86C-EEA9-11D2-BCCE-00E0290E10D2")]
    public struct DevModeReports
    {
        
        /// <summary>
        /// The marshaller copies this array inline as exactly 32 bytes at offset 0, so it must hold
        /// 32 elements when the struct is marshalled; a different length raises an
        /// ArgumentException. With Pack=4 the offsets work out as: dmFields at 40, dmFormName at
        /// 70, dmBitsPerPel at 104, then dmPelsWidth at 108, for a marshalled size of 124 bytes.
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst=32, ArraySubType=((System.Runtime.InteropServices.UnmanagedType)(80)))]
        public byte[] dmDeviceName;
        
        public short dmSpecVersion;
        
        public short dmDriverVersion;
        
        /// <summary>
        /// In the native DEVMODE layout this field holds the size of the public part of the
        /// structure. Marshalling this struct produces the 124 bytes traced above.
        /// </summary>
        public short dmSize;
        
        /// <summary>
        /// dmDriverExtra counts driver-private bytes that, in native memory, follow the public
        /// fields. This struct has no room for them, so only the 124 public bytes are copied.
        /// </summary>
        public short dmDriverExtra;
        
        /// <summary>
        /// In the Windows API this is a bit mask that marks which of the following members hold
        /// meaningful values. The int starts at offset 40, which already falls on a four-byte
        /// boundary, so no padding comes before it.
        /// </summary>
        public int dmFields;
        
        /// <summary>
        /// The thirteen two-byte fields from dmOrientation through dmCollate fill offsets 44 to 69
        /// with no padding between them, which places dmFormName at 70.
        /// </summary>
        public short dmOrientation;
        
        public short dmPaperSize;
        
        public short dmPaperLength;
        
        public short dmPaperWidth;
        
        public short dmScale;
        
        public short dmCopies;
        
        public short dmDefaultSource;
        
        public short dmPrintQuality;
        
        public short dmColor;
        
        public short dmDuplex;
        
        public short dmYResolution;
        
        public short dmTTOption;
        
        public short dmCollate;
        
        /// <summary>
        /// The same inline 32-byte rule applies here, at offsets 70 to 101. Because the element
        /// type is a byte array, the field needs no alignment after the odd position of the shorts
        /// before it.
        /// </summary>
        [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst=32, ArraySubType=((System.Runtime.InteropServices.UnmanagedType)(80)))]
        public byte[] dmFormName;
        
        /// <summary>
        /// This field takes offsets 102 and 103. Without it, dmBitsPerPel would sit at 102 and
        /// dmPelsWidth at 104, moving every later field four bytes earlier.
        /// </summary>
        public short dmUnusedPadding;
        
        /// <summary>
        /// This field is two bytes wide, so Pack=4 inserts two padding bytes after it and
        /// dmPelsWidth starts at 108. Declaring it as int instead would leave every offset the
        /// same.
        /// </summary>
        public short dmBitsPerPel;
        
        /// <summary>
        /// The four ints that end the struct sit at 108, 112, 116 and 120, which gives a total of
        /// 124 bytes, a multiple of the four-byte packing.
        /// </summary>
        public int dmPelsWidth;
        
        public int dmPelsHeight;
        
        public int dmDisplayFlags;
        
        public int dmDisplayFrequency;
    }
    
    [System.Runtime.InteropServices.GuidAttribute("46F7DF2B-0F0B-473C-ACCD-85A98FFEF223")]
    public enum EAAPPLICATIONSENROLLMENTSChildren
    {
        
        /// <summary>
        /// This enum has one member with value 1, so the default 0 of the type is unnamed.
        /// </summary>
        EAAPPLICATIONSERNROLLMENTS_child_CHECKLISTS = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("270F7801-1E9F-4A5E-81BD-69A0EE160AA6")]
    public enum EAAcademicYearPrefs
    {
        
        EAAcademicYearPref_ShowFutureYears = 1,
        
        EAAcademicYearPref_ShowPastYears = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B77D9D5D-211E-407A-B694-27A73A9D8FAF")]
    public enum EAAcademicYearTabBits
    {
        
        /// <summary>
        /// The values are powers of two, so tabs combine with bitwise OR: AcademicYear |
        /// CalendarEvents = 5, and all three together make 7. There is no FlagsAttribute, so
        /// ToString on a combined value returns the number rather than the names.
        /// </summary>
        EAAcademicYearTab_AcademicYear = 1,
        
        EAAcademicYearTab_Sessions = 2,
        
        EAAcademicYearTab_CalendarEvents = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("7EA8253B-81CA-4733-8C32-56495CC4B23A")]
    public enum EAActionsGeneralLegendItems
    {
        
        /// <summary>
        /// The items are numbered 1 through 4 in sequence, not as powers of two. OR-ing two of them
        /// gives another member's value (1 | 2 = 3) rather than a combination.
        /// </summary>
        EAActionsGeneralLegendItem_Overdue = 1,
        
        EAActionsGeneralLegendItem_ActionFor = 2,
        
        EAActionsGeneralLegendItem_ActionAssignedTo = 3,
        
        EAActionsGeneralLegendItem_ActionForOrgAndIndiv = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("963C7EDE-DE94-4DA0-B5E9-F0FDABA01D9A")]
    public enum EAActionsLegendItems
    {
        
        EAActionsLegendItem_General = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("419076E8-5B9A-40E6-9F7B-2718E2D4BE5F")]
    public enum EAAddressLegendItems
    {
        
        /// <summary>
        /// Primary is 1 and Seasonal is 2. EAAddressPrimaryLegendItems and
        /// EAAddressSeasonalLegendItems below each hold a single member that is also numbered 1.
        /// </summary>
        EAAddressLegendItem_Primary = 1,
        
        EAAddressLegendItem_Seasonal = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("1DEAA0A7-18A5-4B74-9B6E-E6BE730565AE")]
    public enum EAAddressPrefs
    {
        
        EAAddressPref_DefaultAddressType = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("C45F0AEB-9BED-4999-BA37-51277F8E23E0")]
    public enum EAAddressPrimaryLegendItems
    {
        
        EAAddressPrimaryLegendItem_PrimaryAddress = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("9E4497BB-03FD-4734-8066-097902F227E9")]
    public enum EAAddressSeasonalLegendItems
    {
        
        EAAddressSeasonalLegendItem_SeasonalAddress = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("98387E7C-B057-495E-96B9-93BE13C09F66")]
    public enum EAApplicantLegendItems
    {
        
        EAApplicantLegendItemsTabData = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("D507041E-3EE4-4B89-BEE3-A5947E2CBDD4")]
    public enum EAApplicantPrefNames
    {
        
        /// <summary>
        /// EAFacultyStaffPrefNames uses the same three numbers for the same three name sources, so
        /// a value can be cast between the two enums without changing its meaning by name.
        /// </summary>
        EAApplicantPrefNames_FromRecord = 1,
        
        EAApplicantPrefNames_FromAddresseeTable = 2,
        
        EAApplicantPrefNames_KeyName = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("9A460430-2FF8-4606-A798-283895F13B28")]
    public enum EAApplicantPrefs
    {
        
        /// <summary>
        /// Applicant preference keys run 1 through 8. EAFacultyStaffPrefs uses the same names at
        /// different numbers, so a key number cannot be carried from one enum to the other.
        /// EACoursePrefs, however, shares DefaultTab 1, Name 2, TabsToCheck 6, FieldDefaultSet 7
        /// and AutoLoadFieldDefaults 8 with this enum.
        /// </summary>
        EAApplicantPref_DefaultTab = 1,
        
        EAApplicantPref_Name = 2,
        
        EAApplicantPref_DisplayField = 3,
        
        EAApplicantPref_SalutationType = 4,
        
        EAApplicantPref_Salutation = 5,
        
        EAApplicantPref_TabsToCheck = 6,
        
        EAApplicantPref_FieldDefaultSet = 7,
        
        EAApplicantPref_AutoLoadFieldDefaults = 8,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("3966AE6A-1BF7-4EAD-915C-9DDE0B2E3161")]
    public enum EAApplicantPrefsDisplayField
    {
        
        /// <summary>
        /// These are the same four values, in the same order, as EAFacultyStaffPrefsDisplayField.
        /// </summary>
        EAApplicantPrefsDisplayField_PrimaryAddressee = 1,
        
        EAApplicantPrefsDisplayField_PrimarySalutation = 2,
        
        EAApplicantPrefsDisplayField_UseSalutationType = 3,
        
        EAApplicantPrefsDisplayField_UseSalutation = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("3F84348F-5B94-42E0-8668-6ED4CC5B5174")]
    public enum EAApplicantSettingsTabData
    {
        
        EAApplicantSettingsTabData_EmergencyParent = 1,
        
        EAApplicantSettingsTabData_DataExists = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("3D5AAB8B-427B-433D-A24F-1188F566FC11")]
    public enum EAApplicantTabBits
    {
        
        /// <summary>
        /// Seventeen powers of two from 1 to 65536. All of them together make 131071, which needs
        /// 17 bits, so the full mask does not fit in a short.
        /// </summary>
        EAApplicantTAB_Applicant1 = 1,
        
        EAApplicantTAB_Applicant2 = 2,
        
        EAApplicantTAB_Applications = 4,
        
        EAApplicantTAB_Addresses = 8,
        
        EAApplicantTAB_Salutations = 16,
        
        EAApplicantTAB_Relationships = 32,
        
        EAApplicantTAB_Checklist = 64,
        
        EAApplicantTAB_FinancialAid = 128,
        
        EAApplicantTAB_Education = 256,
        
        EAApplicantTAB_Tests = 512,
        
        EAApplicantTAB_Medical = 1024,
        
        EAApplicantTAB_Actions = 2048,
        
        EAApplicantTAB_Activities = 4096,
        
        EAApplicantTAB_Attributes = 8192,
        
        EAApplicantTAB_Notes = 16384,
        
        EAApplicantTAB_Media = 32768,
        
        EAApplicantTAB_History = 65536,
    }
    
    /// <summary>
    /// This is the only enum here with a TypeLibTypeAttribute, which sets type-library flags for it
    /// on top of its GUID.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("27EC6F60-FF65-4E29-994F-54298C1261C5")]
    public enum EAAttendanceDayLegendItems
    {
        
        EAAttendanceDayLegendItem_NonSchool = 1,
        
        EAAttendanceDayLegendItem_Restricted = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("BD317364-B93B-4CA4-8595-D747520104ED")]
    public enum EAAttendanceDefaultDatePrefs
    {
        
        EAAttendanceDefaultDatePref_Today = 1,
        
        EAAttendanceDefaultDatePref_Yesterday = 2,
        
        EAAttendanceDefaultDatePref_1stCycleDay = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("1B049FC7-3289-4219-82D6-47DB21510789")]
    public enum EAAttendanceEntryDatePrefs
    {
        
        /// <summary>
        /// Four entry periods numbered 1 through 4, with no member for the default 0.
        /// </summary>
        EAAttendanceEntryDatePref_Day = 1,
        
        EAAttendanceEntryDatePref_Week = 2,
        
        EAAttendanceEntryDatePref_Cycle = 3,
        
        EAAttendanceEntryDatePref_Month = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("19BED5A3-2E2E-4731-8BC5-FB452F45F353")]
    public enum EAAttendanceGeneralLegendItems
    {
        
        EAAttendanceGeneralLegendItem_AlternateColumns = 1,
        
        EAAttendanceGeneralLegendItem_WithdrawnOrTransferred = 2,
        
        EAAttendanceGeneralLegendItem_AddedByDayAttendance = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("25151D14-7177-4934-817C-44ACA302419D")]
    public enum EAAttendanceLegendItems
    {
        
        EAAttendanceLegendItem_General = 1,
        
        /// <summary>
        /// The TypeLibVarAttribute sets variable flags on this member alone. Its numeric value 2
        /// stays the same in any cast or comparison.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        EAAttendanceLegendItem_Day = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B465C637-68B5-4460-89AC-55DD673FDB10")]
    public enum EAAttendancePrefs
    {
        
        /// <summary>
        /// Attendance preference keys run 1 through 6 with no gaps.
        /// </summary>
        EAAttendancePref_EntryDate = 1,
        
        EAAttendancePref_ShowHeaders = 2,
        
        EAAttendancePref_DefaultDate = 3,
        
        EAAttendancePref_SavePrompt = 4,
        
        EAAttendancePref_ShowWithdrawnOrTransferred = 5,
        
        EAAttendancePref_ShowCommentIndicator = 6,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("3211580D-ED1E-4E2A-B532-524D25C69E9B")]
    public enum EAAttendanceShowHeadersPrefs
    {
        
        /// <summary>
        /// CycleAndDay is 3, which equals Cycle | Day (1 | 2), so a bitwise test for either bit
        /// also matches it.
        /// </summary>
        EAAttendanceShowHeadersPref_Cycle = 1,
        
        EAAttendanceShowHeadersPref_Day = 2,
        
        EAAttendanceShowHeadersPref_CycleAndDay = 3,
    }
    
    /// Action Reminders table
    [System.Runtime.InteropServices.GuidAttribute("07FE7004-2772-11D5-9377-00C04F231689")]
    public enum EACTIONREMINDERSFields
    {
        
        /// <summary>
        /// Field numbers for the action reminders record are set explicitly and run 1 through 15
        /// with no gaps. Existing numbers stay fixed only as long as new fields take numbers above
        /// 15.
        /// </summary>
        ACTIONREMINDERS_fld_ACTIONREMINDERSID = 1,
        
        ACTIONREMINDERS_fld_ACTIONSOURCETYPE = 2,
        
        ACTIONREMINDERS_fld_COMPANYID = 3,
        
        ACTIONREMINDERS_fld_DUEDATE = 4,
        
        ACTIONREMINDERS_fld_ACTIONCOMPLETED = 5,
        
        ACTIONREMINDERS_fld_ACTIONTYPE = 6,
        
        ACTIONREMINDERS_fld_ACTIONSTATUS = 7,
        
        ACTIONREMINDERS_fld_DESCRIPTION = 8,
        
        ACTIONREMINDERS_fld_AUTOREMIND = 9,
        
        ACTIONREMINDERS_fld_REMINDNUMUNITS = 10,
        
        ACTIONREMINDERS_fld_REMINDUNITTYPE = 11,
        
        ACTIONREMINDERS_fld_REMINDUSERID = 12,
        
        ACTIONREMINDERS_fld_SOURCEACTIONID = 13,
        
        ACTIONREMINDERS_fld_SYSTEM = 14,
        
        ACTIONREMINDERS_fld_COMPANY = 15,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("91B26BC1-E1AA-11D4-A6ED-00C04F37A983")]
    public enum EACTIONSFields
    {
        
        /// <summary>
        /// The record's key field is 1 here, just as it is in the reminders and address field
        /// enums. The field numbers run without gaps up to 27.
        /// </summary>
        ACTIONS_fld_ACTIONSID = 1,
        
        ACTIONS_fld_PARENTID = 2,
        
        ACTIONS_fld_ACTIONSTATUS = 3,
        
        ACTIONS_fld_ACTIONTYPE = 4,
        
        ACTIONS_fld_ACTIONDATE = 5,
        
        ACTIONS_fld_ACTIONTIME = 6,
        
        ACTIONS_fld_ASSIGNEDTOID = 7,
        
        ACTIONS_fld_PRIORITY = 8,
        
        ACTIONS_fld_ACTIONCOMPLETED = 9,
        
        ACTIONS_fld_DATECOMPLETED = 10,
        
        ACTIONS_fld_AUTOREMIND = 11,
        
        ACTIONS_fld_REMINDUSERID = 12,
        
        ACTIONS_fld_REMINDNUMUNITS = 13,
        
        ACTIONS_fld_REMINDUNITTYPE = 14,
        
        ACTIONS_fld_DESCRIPTION = 15,
        
        ACTIONS_fld_ADDEDBYID = 16,
        
        ACTIONS_fld_DATEADDED = 17,
        
        ACTIONS_fld_LASTCHANGEDBYID = 18,
        
        ACTIONS_fld_DATECHANGED = 19,
        
        ACTIONS_fld_IMPORTID = 20,
        
        ACTIONS_fld_ASSIGNEDTONAME = 21,
        
        ACTIONS_fld_SYSGENERALINFOID = 22,
        
        ACTIONS_fld_MARKCHECKLISTITEM = 23,
        
        ACTIONS_fld_MARKCHECKLISTITEMOPTION = 24,
        
        ACTIONS_fld_CHECKLISTITEM = 25,
        
        ACTIONS_fld_ACTIONADDEDFROM = 26,
        
        ACTIONS_fld_ISWAIVE = 27,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("86E50A80-FECD-497E-A5F4-7FD96A786BF2")]
    public enum EACourseGradingPrefs
    {
        
        /// <summary>
        /// Four grading preference keys numbered 1 through 4.
        /// </summary>
        EACourseGradingPrefs_DefaultTranslationTableandValues = 1,
        
        EACourseGradingPrefs_ShowRatingTableColumn = 2,
        
        EACourseGradingPrefs_ShowDisplayNameColumn = 3,
        
        EACourseGradingPrefs_TranslationTableID = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("96BB11E5-60B3-4F9D-AA6B-0FC38ADFB659")]
    public enum EACourseLegendItems
    {
        
        EACourseLegendItem_TabData = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B2D82192-1A8C-43CB-96E8-75DF2800F09F")]
    public enum EACourseLimitPrefs
    {
        
        /// <summary>
        /// These are six keys in two parallel runs, sizes at 1 to 3 and classes at 4 to 6, each in
        /// minimum, target, maximum order. A class key is the matching size key plus 3: SizeTarget
        /// 2 + 3 = ClassesTarget 5.
        /// </summary>
        EACourseLimitPref_SizeMinimum = 1,
        
        EACourseLimitPref_SizeTarget = 2,
        
        EACourseLimitPref_SizeMaximum = 3,
        
        EACourseLimitPref_ClassesMinimum = 4,
        
        EACourseLimitPref_ClassesTarget = 5,
        
        EACourseLimitPref_ClassesMaximum = 6,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("69EAAD6E-63D6-42A5-9E8F-06680F0081CD")]
    public enum EACoursePrefNames
    {
        
        /// <summary>
        /// Six name keys numbered 1 through 6, with no member for 0.
        /// </summary>
        EACoursePrefName_CourseID = 1,
        
        EACoursePrefName_CourseName = 2,
        
        EACoursePrefName_Department = 3,
        
        EACoursePrefName_Description = 4,
        
        EACoursePrefName_GradeLevels = 5,
        
        EACoursePrefName_Schools = 6,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("38783100-D3E5-463E-9ED8-F81F7CC8C2D1")]
    public enum EACoursePrefYearDef
    {
        
        /// <summary>
        /// Four year definitions numbered 1 through 4.
        /// </summary>
        EACoursePrefYearDef_Current = 1,
        
        EACoursePrefYearDef_Next = 2,
        
        EACoursePrefYearDef_All = 3,
        
        EACoursePrefYearDef_Specific = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("DB14EE82-79A2-4F5D-AF8B-03BAC673DEA8")]
    public enum EACoursePrefs
    {
        
        EACoursePrefs_DefaultTab = 1,
        
        EACoursePrefs_Name = 2,
        
        EACoursePrefs_YearDef = 3,
        
        EACoursePrefs_SpecificYear = 4,
        
        EACoursePrefs_SessionDef = 5,
        
        EACoursePrefs_TabsToCheck = 6,
        
        EACoursePrefs_FieldDefaultSet = 7,
        
        EACoursePrefs_AutoLoadFieldDefaults = 8,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("591BE7B0-5CCC-4FF4-A598-F150328B61B4")]
    public enum EACourseRequestGeneralLegendItems
    {
        
        /// <summary>
        /// The legend items are numbered 1 through 5 in sequence, so they are not meant to be OR-ed
        /// together as bits.
        /// </summary>
        EACourseRequestGeneralLegendItem_AlternateRequest = 1,
        
        EACourseRequestGeneralLegendItem_PartialRequest = 2,
        
        EACourseRequestGeneralLegendItem_AlternatingRow = 3,
        
        EACourseRequestGeneralLegendItem_AnyTermRequest = 4,
        
        EACourseRequestGeneralLegendItem_NoRequestExists = 5,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("CDBB644C-0E71-43FB-ABDF-C37B5E839C30")]
    public enum EACourseRequestLegendItems
    {
        
        EACourseRequestLegendItem_General = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("4D404BC9-1581-417C-8727-F4C8CEE5559E")]
    public enum EACourseRequestPrefs
    {
        
        EACourseRequestPref_EnrollmentPromptToDelete = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B77D9D5D-211E-407A-B694-15A73C0D8FAF")]
    public enum EACourseTabBits
    {
        
        /// <summary>
        /// Eleven powers of two from 1 to 1024. The full mask is 2047, and any subset is the OR of
        /// its members, for example Course | Grading = 33.
        /// </summary>
        EACourseTab_Course = 1,
        
        EACourseTab_Restrictions1 = 2,
        
        EACourseTab_Restrictions2 = 4,
        
        EACourseTab_Resources = 8,
        
        EACourseTab_Rules = 16,
        
        EACourseTab_Grading = 32,
        
        EACourseTab_Billing = 64,
        
        EACourseTab_AttributesAndNotes = 128,
        
        EACourseTab_Students = 256,
        
        EACourseTab_Classes = 512,
        
        EACourseTab_GLDistribution = 1024,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("E461ECDC-8B9E-494E-A977-B717D8BD2890")]
    public enum EACourseTabDataSettings
    {
        
        /// <summary>
        /// These settings run 1 through 6 in sequence rather than as bits, with DataExists at 5.
        /// </summary>
        EACourseTabDataSetting_Conflicts = 1,
        
        EACourseTabDataSetting_StudentsWithRequests = 2,
        
        EACourseTabDataSetting_EnrolledStudents = 3,
        
        EACourseTabDataSetting_StudentsWithRequestsAndEnrolled = 4,
        
        EACourseTabDataSetting_DataExists = 5,
        
        EACourseTabDataSetting_StudentsWithAlternateRequests = 6,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("DA6EE37B-BC52-485E-BC86-8D58DF92CC7A")]
    public enum EADDRESSFields
    {
        
        /// <summary>
        /// Address field numbers run 1 through 22 with no gaps, and the key field is 1.
        /// </summary>
        ADDRESS_fld_ADDRESSID = 1,
        
        ADDRESS_fld_ACADEMYFLAG = 2,
        
        ADDRESS_fld_ADDRESSBLOCK = 3,
        
        ADDRESS_fld_CART = 4,
        
        ADDRESS_fld_CITY = 5,
        
        ADDRESS_fld_FULLADDRESS = 6,
        
        ADDRESS_fld_POSTCODE = 7,
        
        ADDRESS_fld_STATE = 8,
        
        ADDRESS_fld_CONSTIT = 9,
        
        ADDRESS_fld_COUNTRY = 10,
        
        ADDRESS_fld_COUNTY = 11,
        
        ADDRESS_fld_REGION = 12,
        
        ADDRESS_fld_SUBURB = 13,
        
        ADDRESS_fld_NZCITY = 14,
        
        ADDRESS_fld_SYNCHFULLADDRESS = 15,
        
        ADDRESS_fld_ACADEMYID = 16,
        
        ADDRESS_fld_ADDEDBYID = 17,
        
        ADDRESS_fld_DATEADDED = 18,
        
        ADDRESS_fld_LASTCHANGEDBYID = 19,
        
        ADDRESS_fld_DATECHANGED = 20,
        
        ADDRESS_fld_INTEGRATIONID = 21,
        
        ADDRESS_fld_INTEGRATIONDATECHANGED = 22,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("6BF9ED2B-21BB-467B-89CB-5681742FEE93")]
    public enum EADDRESSHEADERChildren
    {
        
        /// <summary>
        /// Five child kinds numbered 1 through 5.
        /// </summary>
        ADDRESSHEADER_child_NAMEOBJECT = 1,
        
        ADDRESSHEADER_child_ADDRESS = 2,
        
        ADDRESSHEADER_child_PHONES = 3,
        
        ADDRESSHEADER_child_OPTIONS = 4,
        
        ADDRESSHEADER_child_ATTRIBUTES = 5,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("5F6F4B57-A766-4CA1-AAB3-89B9C630F65A")]
    public enum EAEventSettingsCalendar
    {
        
        EAEventSettingsCalendar_EventCellColor = 1,
        
        EAEventSettingsCalendar_NotInSessionColor = 2,
        
        EAEventSettingsCalendar_ActionDateColor = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A0FFE901-D8F8-11D3-90BD-00C04F37AA48")]
    public enum EAFNProductFlags
    {
        
        /// <summary>
        /// Nine powers of two from 1 to 256. The full set is 511, and Forms | API gives 9. There is
        /// no FlagsAttribute, so a combined value prints as a number.
        /// </summary>
        bbAFNsys_Forms = 1,
        
        bbAFNsys_Bankrec = 2,
        
        bbAFNsys_Queue = 4,
        
        bbAFNsys_API = 8,
        
        bbAFNsys_VBA = 16,
        
        bbAFNsys_OPEN = 32,
        
        bbAFNsys_Integration = 64,
        
        bbAFNsys_College = 128,
        
        bbAFNsys_NetCommunity = 256,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("38FD875E-E9E7-4F33-8AC7-1B0763066029")]
    public enum EAFacultyStaffPrefNames
    {
        
        /// <summary>
        /// These are the same three values as EAApplicantPrefNames.
        /// </summary>
        EAFacultyStaffPrefNames_FromRecord = 1,
        
        EAFacultyStaffPrefNames_FromAddresseeTable = 2,
        
        EAFacultyStaffPrefNames_KeyName = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("144F4760-930A-4A0A-9F9A-9DB8CA790AC5")]
    public enum EAFacultyStaffPrefs
    {
        
        /// <summary>
        /// WarnIfAdviserAlreadyAssigned takes 1, which moves DefaultTab through TabsToCheck one
        /// higher than in EAApplicantPrefs (Name is 3 here, 2 there). SchedTabClasses at 8 then
        /// moves the last two keys two higher: AutoLoadFieldDefaults is 10 here against 8.
        /// </summary>
        EAFacultyStaffPref_WarnIfAdviserAlreadyAssigned = 1,
        
        EAFacultyStaffPref_DefaultTab = 2,
        
        EAFacultyStaffPref_Name = 3,
        
        EAFacultyStaffPref_DisplayField = 4,
        
        EAFacultyStaffPref_SalutationType = 5,
        
        EAFacultyStaffPref_Salutation = 6,
        
        EAFacultyStaffPref_TabsToCheck = 7,
        
        EAFacultyStaffPref_SchedTabClasses = 8,
        
        EAFacultyStaffPref_FieldDefaultSet = 9,
        
        EAFacultyStaffPref_AutoLoadFieldDefaults = 10,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("1325CC80-B519-4F92-B0AE-13187C3814FB")]
    public enum EAFacultyStaffPrefsDisplayField
    {
        
        /// <summary>
        /// These are the same four values, in the same order, as EAApplicantPrefsDisplayField.
        /// </summary>
        EAFacultyStaffPrefsDisplayField_PrimaryAddressee = 1,
        
        EAFacultyStaffPrefsDisplayField_PrimarySalutation = 2,
        
        EAFacultyStaffPrefsDisplayField_UseSalutationType = 3,
        
        EAFacultyStaffPrefsDisplayField_UseSalutation = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("C5AA4984-30D0-4A02-A74D-342A28450689")]
    public enum EAFacultyTabBits
    {
        
        /// <summary>
        /// Fifteen powers of two from 1 to 16384. All of them together make 32767, which is exactly
        /// short.MaxValue, so the full mask still fits in a signed 16-bit value.
        /// </summary>
        EAFacultyTab_Faculty1 = 1,
        
        EAFacultyTab_Faculty2 = 2,
        
        EAFacultyTab_Addresses = 4,
        
        EAFacultyTab_Salutations = 8,
        
        EAFacultyTab_Relationships = 16,
        
        EAFacultyTab_Restrictions1 = 32,
        
        EAFacultyTab_Restrictions2 = 64,
        
        EAFacultyTab_Conduct = 128,
        
        EAFacultyTab_Schedule = 256,
        
        EAFacultyTab_Actions = 512,
        
        EAFacultyTab_Attributes = 1024,
        
        EAFacultyTab_Notes = 2048,
        
        EAFacultyTab_Media = 4096,
        
        EAFacultyTab_Courses = 8192,
        
        EAFacultyTab_History = 16384,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("B77D9D5D-211E-407A-B694-15B73DAD8EEF")]
    public enum EAGlobalRequestTabBits
    {
        
        EAGlobalRequestTab_GlobalRequest = 1,
        
        EAGlobalRequestTab_RemoveCourses = 2,
        
        EAGlobalRequestTab_AddCourses = 2,
        
        EAGlobalRequestTab_Filters = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("AE89DD0C-652B-4EBC-9852-40A503A68BCB")]
    public enum EAGradesDisplayCourseUsing
    {
        
        /// <summary>
        /// Three display choices numbered 1 through 3.
        /// </summary>
        EAGradesDisplayCourseUsing_CourseID = 1,
        
        EAGradesDisplayCourseUsing_CourseName = 2,
        
        EAGradesDisplayCourseUsing_ClassName = 3,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("DF2827C2-53DB-4A95-B8B6-92568E04D79E")]
    public enum EAGradesEnterGradesByStudentStartIn
    {
        
        /// <summary>
        /// Four starting views numbered 1 through 4, with no member for the default 0.
        /// </summary>
        EAGradesEnterGradesByStudentStartIn_Skills = 1,
        
        EAGradesEnterGradesByStudentStartIn_GPA = 2,
        
        EAGradesEnterGradesByStudentStartIn_Performance = 3,
        
        EAGradesEnterGradesByStudentStartIn_Ranking = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("8CCEC440-5EA7-4779-90C3-74D34DF41F27")]
    public enum EAGradesEnterGradesByTeacherView
    {
        
        /// <summary>
        /// Two views, numbered 1 and 2.
        /// </summary>
        EAGradesEnterGradesByTeacherView_Standard = 1,
        
        EAGradesEnterGradesByTeacherView_QuickSkillEntry = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("50A62668-3F3F-4901-A308-29262C9F5BCA")]
    public enum EAGradesGeneralLegendItems
    {
        
        /// <summary>
        /// Six legend items numbered 1 through 6 in sequence rather than as bits.
        /// </summary>
        EAGradesGeneralLegendItem_Withdrawn = 1,
        
        EAGradesGeneralLegendItem_OtherCourses = 2,
        
        EAGradesGeneralLegendItem_NoGrade = 3,
        
        EAGradesGeneralLegendItem_LetterGrade = 4,
        
        EAGradesGeneralLegendItem_NumericGrade = 5,
        
        EAGradesGeneralLegendItem_CommentExists = 6,
    }
}

#pragma warning restore 1591
