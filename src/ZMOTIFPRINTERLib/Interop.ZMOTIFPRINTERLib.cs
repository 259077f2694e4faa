/*
 * Declares the printer library's COM enumerations as managed types whose members are plain
 * integers sent to and read back from that library. Each enum carries a TypeIdentifier scope and
 * name plus its own Guid, so the runtime can treat it as equivalent to a same-named type declared
 * elsewhere with the same identity. Because the numbers cross the COM boundary, renumbering a
 * member changes what the other side receives. Zero is the default of any enum field, and several
 * enums here give zero no name.
 */
namespace ZMOTIFPRINTERLib
{
    /// <summary>
    /// Printer Communication - Bool Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.BoolTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("3ABE39AA-7A6D-4B92-9FE9-D3C046E59DFF")]
    public enum BoolTypeEnum
    {
        False_BT = 0,
        True_BT = 1,
        /// <summary>
        /// A third state beside false and true, so this type is not a plain boolean. A test such as
        /// value != 0 would read NoChange (2) as true.
        /// </summary>
        NoChange = 2,
    }

    /// <summary>
    /// Printer Communication - Calibration Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.CalibrationTableEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("5F592E31-4FFC-4872-91F3-ACED45C2BE67")]
    public enum CalibrationTableEnum
    {
        LUT1Installed = 1,
        LUT2Installed = 2,
        /// <summary>
        /// The values behave as bits: LUTsInstalled is LUT1Installed | LUT2Installed (1 | 2 = 3).
        /// </summary>
        LUTsInstalled = 3,
        /// <summary>
        /// The default entries set bit 128 on top of the installed entries: 128 + 1 = 129, 128 + 2
        /// = 130, and 128 + 3 = 131 for both tables.
        /// </summary>
        LUT1Default = 129,
        LUT2Default = 130,
        LUTsDefault = 131,
    }

    /// <summary>
    /// Printer Communication - Enumeration of ConnectionTypeEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.ConnectionTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("FA938740-2393-11DD-BD0B-0800200C9A66")]
    public enum ConnectionTypeEnum
    {
        USB = 0,
        Ethernet = 1,
        /// <summary>
        /// All is its own value and not a bit combination. USB | Ethernet gives 0 | 1 = 1, which is
        /// just Ethernet.
        /// </summary>
        All = 2,
    }

    /// <summary>
    /// Printer Communication - Enumeration of DataSourceEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.DataSourceEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("D4B1BE10-37CB-11DD-AE16-0800200C9A66")]
    public enum DataSourceEnum
    {
        /// <summary>
        /// NoData (0) is the empty set for the track and barcode bits below.
        /// </summary>
        NoData = 0,
        /// <summary>
        /// Each source is a separate power of two, so sources can be ORed together. For example,
        /// Track1Data | Track3Data = 5 and all four give 15. The type has no Flags attribute, so
        /// ToString on a combination prints the bare number.
        /// </summary>
        Track1Data = 1,
        Track2Data = 2,
        /// <summary>
        /// Track 3 is bit 4 here, but MagTrackNumberEnum numbers tracks from zero. Casting one enum
        /// to the other maps tracks wrongly: Track3Data (4) is not MagTrack3 (2).
        /// </summary>
        Track3Data = 4,
        BarcodeData = 8,
    }

    /// <summary>
    /// Printer Communication - Enumeration of EncryptionTypeEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.EncryptionTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("F614B320-31BB-11DD-BD11-0800200C9A66")]
    public enum EncryptionTypeEnum
    {
        NoEncryption = 0,
        AES = 1,
    }

    /// <summary>
    /// Printer Communication - Enumeration of FeederSourceEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.FeederSourceEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("E62B26AF-030A-4CBB-8F1E-A12CADFA4AF8")]
    public enum FeederSourceEnum
    {
        ATMSlot = 0,
        CardFeeder = 1,
        Internal = 2,
        AutoDetect = 3,
    }

    /// <summary>
    /// Printer Communication - Image Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.GraphicTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("EAB7D8C0-31BD-11DD-BD11-0800200C9A66")]
    public enum GraphicTypeEnum
    {
        /// <summary>
        /// No member has the value 1, so Enum.IsDefined returns false for 1. A cast from 1 yields
        /// an unnamed value.
        /// </summary>
        BMP = 0,
        RedPlane = 2,
        GreenPlane = 3,
        BluePlane = 4,
        GrayPlane = 5,
        MonoPlane = 6,
        NA = 7,
    }

    /// <summary>
    /// Printer Communication - Enumeration of OrientationEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.OrientationEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("10DAC155-F366-452D-89BC-A0148B03DDE8")]
    public enum OrientationEnum
    {
        Portrait = 0,
        Landscape = 1,
    }

    /// <summary>
    /// Printer Communication - KPanel Optimization Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.KPanelOptimizationEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("7A487F85-4955-4133-B662-6BD7C69144EE")]
    public enum KPanelOptimizationEnum
    {
        /// <summary>
        /// Numbering starts at 1, so a default-initialized field such as BlackOpt.eMode holds 0,
        /// which has no name. Mixed (3) equals Text | Barcode numerically.
        /// </summary>
        Text = 1,
        Barcode = 2,
        Mixed = 3,
        Photo = 4,
    }

    /// <summary>
    /// Printer Communication - Log Level Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.LogTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("15184A00-31C3-11DD-BD11-0800200C9A66")]
    public enum LogTypeEnum
    {
        /// <summary>
        /// The values leave gaps at 2 and 3, and 0 is unnamed. Only these four numbers map to named
        /// levels.
        /// </summary>
        Errors = 1,
        CleanEvents = 4,
        Service = 5,
        Events = 6,
    }

    /// <summary>
    /// Printer Communication - Enumeration of MagTrackNumberEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.MagTrackNumberEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("5A1BF531-0B5D-4017-9EF1-4D757E5BE541")]
    public enum MagTrackNumberEnum
    {
        /// <summary>
        /// Numbering is zero-based, so the member's value is one less than the track number in its
        /// name.
        /// </summary>
        MagTrack1 = 0,
        MagTrack2 = 1,
        MagTrack3 = 2,
    }

    /// <summary>
    /// Printer Comunication - Enumeration of MemorySourceEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.MemorySourceEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("180D7CD7-2338-413A-B231-96D79C58D6EF")]
    public enum MemorySourceEnum
    {
        MemFlash = 0,
        MemRAM = 1,
    }

    /// <summary>
    /// Printer Communication - Enumeration of MonoConvTypeEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.MonoConvTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("85015F1B-2932-49EA-BE5E-B65014045B7E")]
    public enum MonoConvTypeEnum
    {
        /// <summary>
        /// BlackOpt.eMonoOption is typed with the MonoConvTypeEnum from the Zebra.Printing.ZMJXML
        /// namespace. That is a distinct type despite the shared name, so a value of this enum
        /// needs an explicit cast to be stored there.
        /// </summary>
        MonoDiffusion = 0,
        MonoHalftone = 1,
        MonoBarcode = 2,
        MonoText = 3,
    }

    /// <summary>
    /// Printer Communication - Capabilities Report Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.CapabilitiesReportTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("CE7813B5-9D1E-431C-B7F9-73B39B8862EE")]
    public enum CapabilitiesReportTypeEnum
    {
        General = 0,
        MediaType = 1,
    }

    /// <summary>
    /// Printer Communication - Number of Panels Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.PanelCountEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("17DFCAB5-9D7B-4BED-94AE-51521F40C602")]
    public enum PanelCountEnum
    {
        /// <summary>
        /// Each member's value equals its panel count, and 0 has no name.
        /// </summary>
        OnePanel = 1,
        TwoPanels = 2,
    }

    /// <summary>
    /// Printer Communication - Panel Direction Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.PanelDirectionEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("1408F61A-106B-4422-9A79-144F86E42E16")]
    public enum PanelDirectionEnum
    {
        AdvancePanel = 0,
        ReversePanel = 1,
    }

    /// <summary>
    /// Printer Communication - Enumeration of PrintOptimizationModeEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.PrintOptimizationModeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("D614425D-FAAF-4176-A9AE-A34999700C7B")]
    public enum PrintOptimizationModeEnum
    {
        /// <summary>
        /// Quality is 0, so a default-initialized field of this type selects Quality.
        /// </summary>
        Quality = 0,
        Speed = 1,
    }

    /// <summary>
    /// Printer Communication - Printing Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.PrintTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("7493E0AB-4B63-43C8-BD9F-B349B9790748")]
    public enum PrintTypeEnum
    {
        /// <summary>
        /// The members run 0 through 9 without gaps, and Color is the default value.
        /// </summary>
        Color = 0,
        MonoUV = 1,
        MonoK = 2,
        Overlay = 3,
        GrayUV = 4,
        GrayDye = 5,
        Monok_NoPanels = 6,
        Inhibit = 7,
        Helper = 8,
        WhiteResin = 9,
    }

    /// <summary>
    /// Printer Communication - Enumeration of RotationEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.RotationEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("B2D41D72-C5FE-45E9-B35F-434739FAD368")]
    public enum RotationEnum
    {
        /// <summary>
        /// The value is an index and not an angle. Rotate_180 is 1, so the value cannot be used
        /// directly as degrees.
        /// </summary>
        Rotate_0 = 0,
        Rotate_180 = 1,
    }

    /// <summary>
    /// Printer Comunication - Sharpness Level Types
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.SharpnessLevelEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("B191608C-D650-43F8-9595-892BB8F5B48F")]
    public enum SharpnessLevelEnum
    {
        /// <summary>
        /// The numeric order does not match the level order: Low (3) is greater than High (2).
        /// Comparing values with &lt; or &gt; therefore does not rank sharpness. Off (0) is the
        /// default.
        /// </summary>
        Off = 0,
        Normal = 1,
        High = 2,
        Low = 3,
    }

    /// <summary>
    /// Printer Communication - Enumeration of SideEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.SideEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("87EE0072-B892-4957-B142-DEFA9A3C04CD")]
    public enum SideEnum
    {
        Front = 0,
        Back = 1,
    }

    /// <summary>
    /// Printer Communication - SmartCardTypeEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.SmartCardTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("6876D16B-BBC3-46BE-8E28-AFAECC46656C")]
    public enum SmartCardTypeEnum
    {
        /// <summary>
        /// The values are sparse, so 2, 4 and 6 have no name. Only the listed numbers convert to
        /// named members, and None (0) is the default.
        /// </summary>
        None = 0,
        Contact = 1,
        MIFARE = 3,
        UHF = 5,
        FeliCa = 7,
        Other = 8,
    }

    /// <summary>
    /// Printer Comunication - Enumeration of WirelessCryptoTypeEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.WirelessCryptoTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("4F4C3144-3481-4A4E-A982-517816D9BD77")]
    public enum WirelessCryptoTypeEnum
    {
        /// <summary>
        /// The values run 0 through 3, with NoCrypto as the default.
        /// </summary>
        NoCrypto = 0,
        RC4 = 1,
        TKIP = 2,
        CCMP = 3,
    }

    /// <summary>
    /// Printer Communication - Enumeration of WirelessSecurityTypeEnum
    /// </summary>
    [global::System.Runtime.InteropServices.TypeIdentifierAttribute("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.WirelessSecurityTypeEnum")]
    [global::System.Runtime.InteropServices.GuidAttribute("38DF283A-7DDD-42A2-801C-BF9B136EB3AE")]
    public enum WirelessSecurityTypeEnum
    {
        /// <summary>
        /// Open (0) is the default of a field of this type. The remaining members are numbered
        /// consecutively from 1 to 4.
        /// </summary>
        Open = 0,
        WEP40 = 1,
        WEP104 = 2,
        WPA = 3,
        WPA2 = 4,
    }
}
