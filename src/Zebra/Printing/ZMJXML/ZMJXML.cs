namespace Zebra.Printing.ZMJXML
{
    /// <summary>
    /// Media information of one installed supply
    /// </summary>
    public class MediaInfo
    {
    }

    /// <summary>
    /// Image of one side of a card
    /// </summary>
    public class SideImageInfo
    {
    }

    /// <summary>
    /// Minimum and maximum of a setting
    /// </summary>
    public class MinMaxVal
    {
    }

    /// <summary>
    /// Monochrome conversion types
    /// </summary>
    public enum MonoConvTypeEnum
    {
        MonoDiffusion = 0,
        MonoHalftone = 1,
        MonoBarcode = 2,
        MonoText = 3,
    }
}
