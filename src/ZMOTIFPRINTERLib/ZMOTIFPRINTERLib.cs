/*
 * Declares the integer enums used to pass printer, card, encoding and network settings across a
 * COM boundary, each tagged with a COM GUID and a type identifier. The CLR compares embedded
 * interop types by that scope and name, so these copies match the same enums declared in other
 * assemblies. Only the numbers cross the boundary, so renaming a member is harmless, but changing
 * a value, or the identifier strings, breaks that match.
 */
namespace ZMOTIFPRINTERLib
{
    [System.Runtime.InteropServices.Guid("3ABE39AA-7A6D-4B92-9FE9-D3C046E59DFF")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.BoolTypeEnum")]
    public enum BoolTypeEnum
    {
        /// <summary>
        /// Three values rather than a bool, so casting a C# bool or a 0/1 integer can never yield
        /// NoChange; it has to be named explicitly.
        /// </summary>
        False_BT = 0,
        True_BT = 1,
        NoChange = 2,
    }

    [System.Runtime.InteropServices.Guid("5F592E31-4FFC-4872-91F3-ACED45C2BE67")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.CalibrationTableEnum")]
    public enum CalibrationTableEnum
    {
        /// <summary>
        /// LUTsInstalled (3) equals LUT1Installed | LUT2Installed, and each Default member is its
        /// Installed counterpart plus 128, for example 1 + 128 = 129. No member is 0, so
        /// default(CalibrationTableEnum) is an unnamed value.
        /// </summary>
        LUT1Installed = 1,
        LUT2Installed = 2,
        LUTsInstalled = 3,
        LUT1Default = 129,
        LUT2Default = 130,
        LUTsDefault = 131,
    }

    [System.Runtime.InteropServices.Guid("CE7813B5-9D1E-431C-B7F9-73B39B8862EE")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.CapabilitiesReportTypeEnum")]
    public enum CapabilitiesReportTypeEnum
    {
        General = 0,
        MediaType = 1,
    }

    [System.Runtime.InteropServices.Guid("FA938740-2393-11DD-BD0B-0800200C9A66")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.ConnectionTypeEnum")]
    public enum ConnectionTypeEnum
    {
        /// <summary>
        /// All (2) is a separate value, not USB | Ethernet, which would be 1.
        /// </summary>
        USB = 0,
        Ethernet = 1,
        All = 2,
    }

    [System.Runtime.InteropServices.Guid("D4B1BE10-37CB-11DD-AE16-0800200C9A66")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.DataSourceEnum")]
    public enum DataSourceEnum
    {
        /// <summary>
        /// Members are distinct bits, so they can be combined: Track1Data | Track3Data is 5.
        /// Without a Flags attribute, ToString on 5 prints "5" rather than the member names, and
        /// Enum.IsDefined returns false for it.
        /// </summary>
        NoData = 0,
        Track1Data = 1,
        Track2Data = 2,
        Track3Data = 4,
        BarcodeData = 8,
    }

    [System.Runtime.InteropServices.Guid("F614B320-31BB-11DD-BD11-0800200C9A66")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.EncryptionTypeEnum")]
    public enum EncryptionTypeEnum
    {
        NoEncryption = 0,
        AES = 1,
    }

    [System.Runtime.InteropServices.Guid("E62B26AF-030A-4CBB-8F1E-A12CADFA4AF8")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.FeederSourceEnum")]
    public enum FeederSourceEnum
    {
        ATMSlot = 0,
        CardFeeder = 1,
        Internal = 2,
        AutoDetect = 3,
    }

    /// <summary>
    /// No member has the value 1, so an integer 1 converted to this type is not a defined member.
    /// </summary>
    [System.Runtime.InteropServices.Guid("EAB7D8C0-31BD-11DD-BD11-0800200C9A66")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.GraphicTypeEnum")]
    public enum GraphicTypeEnum
    {
        BMP = 0,
        RedPlane = 2,
        GreenPlane = 3,
        BluePlane = 4,
        GrayPlane = 5,
        MonoPlane = 6,
        NA = 7,
    }

    /// <summary>
    /// Numbering starts at 1, so the default value 0 of a new field or array element names no
    /// member.
    /// </summary>
    [System.Runtime.InteropServices.Guid("7A487F85-4955-4133-B662-6BD7C69144EE")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.KPanelOptimizationEnum")]
    public enum KPanelOptimizationEnum
    {
        Text = 1,
        Barcode = 2,
        Mixed = 3,
        Photo = 4,
    }

    /// <summary>
    /// Values 2 and 3 are unused, and 0 is unnamed as well.
    /// </summary>
    [System.Runtime.InteropServices.Guid("15184A00-31C3-11DD-BD11-0800200C9A66")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.LogTypeEnum")]
    public enum LogTypeEnum
    {
        Errors = 1,
        CleanEvents = 4,
        Service = 5,
        Events = 6,
    }

    /// <summary>
    /// Tracks are numbered from zero here, while DataSourceEnum numbers them as bits starting at 1.
    /// MagTrack1 is 0 but Track1Data is 1, so casting one enum's integer straight to the other
    /// picks the wrong track.
    /// </summary>
    [System.Runtime.InteropServices.Guid("5A1BF531-0B5D-4017-9EF1-4D757E5BE541")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.MagTrackNumberEnum")]
    public enum MagTrackNumberEnum
    {
        MagTrack1 = 0,
        MagTrack2 = 1,
        MagTrack3 = 2,
    }

    [System.Runtime.InteropServices.Guid("180D7CD7-2338-413A-B231-96D79C58D6EF")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.MemorySourceEnum")]
    public enum MemorySourceEnum
    {
        MemFlash = 0,
        MemRAM = 1,
    }

    [System.Runtime.InteropServices.Guid("85015F1B-2932-49EA-BE5E-B65014045B7E")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.MonoConvTypeEnum")]
    public enum MonoConvTypeEnum
    {
        MonoDiffusion = 0,
        MonoHalftone = 1,
        MonoBarcode = 2,
        MonoText = 3,
    }

    [System.Runtime.InteropServices.Guid("10DAC155-F366-452D-89BC-A0148B03DDE8")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.OrientationEnum")]
    public enum OrientationEnum
    {
        Portrait = 0,
        Landscape = 1,
    }

    [System.Runtime.InteropServices.Guid("17DFCAB5-9D7B-4BED-94AE-51521F40C602")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.PanelCountEnum")]
    public enum PanelCountEnum
    {
        /// <summary>
        /// The values equal the panel counts themselves, and 0 is not a member.
        /// </summary>
        OnePanel = 1,
        TwoPanels = 2,
    }

    [System.Runtime.InteropServices.Guid("1408F61A-106B-4422-9A79-144F86E42E16")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.PanelDirectionEnum")]
    public enum PanelDirectionEnum
    {
        AdvancePanel = 0,
        ReversePanel = 1,
    }

    [System.Runtime.InteropServices.Guid("D614425D-FAAF-4176-A9AE-A34999700C7B")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.PrintOptimizationModeEnum")]
    public enum PrintOptimizationModeEnum
    {
        Quality = 0,
        Speed = 1,
    }

    [System.Runtime.InteropServices.Guid("7493E0AB-4B63-43C8-BD9F-B349B9790748")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.PrintTypeEnum")]
    public enum PrintTypeEnum
    {
        /// <summary>
        /// Values run from 0 to 9 without gaps, so an integer in that range always names a member.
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

    [System.Runtime.InteropServices.Guid("B2D41D72-C5FE-45E9-B35F-434739FAD368")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.RotationEnum")]
    public enum RotationEnum
    {
        /// <summary>
        /// Rotate_180 is 1, not 180, so a degree count cannot be cast straight to this type; 180
        /// would be an undefined value.
        /// </summary>
        Rotate_0 = 0,
        Rotate_180 = 1,
    }

    [System.Runtime.InteropServices.Guid("B191608C-D650-43F8-9595-892BB8F5B48F")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.SharpnessLevelEnum")]
    public enum SharpnessLevelEnum
    {
        /// <summary>
        /// Low (3) is numerically greater than High (2), so comparing levels with &lt; or &gt; does
        /// not follow the order the names suggest.
        /// </summary>
        Off = 0,
        Normal = 1,
        High = 2,
        Low = 3,
    }

    [System.Runtime.InteropServices.Guid("87EE0072-B892-4957-B142-DEFA9A3C04CD")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.SideEnum")]
    public enum SideEnum
    {
        Front = 0,
        Back = 1,
    }

    [System.Runtime.InteropServices.Guid("6876D16B-BBC3-46BE-8E28-AFAECC46656C")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.SmartCardTypeEnum")]
    public enum SmartCardTypeEnum
    {
        /// <summary>
        /// Only 0, 1, 3, 5, 7 and 8 are defined; 2, 4 and 6 fall between members and are not
        /// defined.
        /// </summary>
        None = 0,
        Contact = 1,
        MIFARE = 3,
        UHF = 5,
        FeliCa = 7,
        Other = 8,
    }

    [System.Runtime.InteropServices.Guid("4F4C3144-3481-4A4E-A982-517816D9BD77")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.WirelessCryptoTypeEnum")]
    public enum WirelessCryptoTypeEnum
    {
        /// <summary>
        /// Values run from 0 to 3 without gaps, with NoCrypto as the default 0.
        /// </summary>
        NoCrypto = 0,
        RC4 = 1,
        TKIP = 2,
        CCMP = 3,
    }

    [System.Runtime.InteropServices.Guid("38DF283A-7DDD-42A2-801C-BF9B136EB3AE")]
    [System.Runtime.InteropServices.TypeIdentifier("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", "ZMOTIFPRINTERLib.WirelessSecurityTypeEnum")]
    public enum WirelessSecurityTypeEnum
    {
        /// <summary>
        /// Values run from 0 to 4 without gaps, so Open is what an unset field holds.
        /// </summary>
        Open = 0,
        WEP40 = 1,
        WEP104 = 2,
        WPA = 3,
        WPA2 = 4,
    }
}
