using System;

using ZMOTIFPRINTERLib;

using Zebra.Printing.ZMJXML;

namespace Zebra.Printing.Communication
{
    /// <summary>
    /// Media information for all installed supplies
    /// </summary>
    public struct AllMediaInfo
    {
        public MediaInfo ribbon;
        public MediaInfo film;
        public MediaInfo topLaminate;
        public MediaInfo bottomLaminate;
    }

    /// <summary>
    /// Black panel optimization settings
    /// </summary>
    public struct BlackOpt
    {
        public KPanelOptimizationEnum eMode;
        public Zebra.Printing.ZMJXML.MonoConvTypeEnum eMonoOption;
        public int nThreshold;
        public int nBrightness;
        public int nContrast;
        public int nPreheat;
        public int Contrast;
    }

    /// <summary>
    /// Object containing both sides of a card
    /// </summary>
    public struct CardImageInfo
    {
        public SideImageInfo front;
        public SideImageInfo back;
    }

    /// <summary>
    /// Card sizes
    /// </summary>
    public enum CardSize
    {
        CARD_SIZE_EDGE_TO_EDGE,
        CARD_SIZE_P640I
    }

    /// <summary>
    /// Cleaning related code
    /// </summary>
    public struct CleanLaminatorPageInformation
    {
        public int cardsSinceLastCleaningInLaminatorCardPath;
        public int cardsSinceLastCleaningInLaminatorOven;
        public int cardsSinceLastCleaningInLaminatorRollers;
        public MinMaxVal laminatorCardPathCleaningInterval;
        public MinMaxVal laminatorOvenCleaningInterval;
        public MinMaxVal laminatorRollerCleaningInterval;
    }

    /// <summary>
    /// Calibration related code
    /// </summary>
    public struct CalibrationData
    {
        public string Printername;
        public string Command;
        public string LowTorque;
        public string HighTorque;
        public string RPM;
    }
}
