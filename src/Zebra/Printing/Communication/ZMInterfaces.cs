/*
 * Plain data records for printer communication, with public fields and no behavior. AllMediaInfo
 * groups one MediaInfo per supply, BlackOpt holds black-panel and monochrome settings,
 * CalibrationData carries calibration values as strings, and CardImageInfo pairs the front and
 * back side images. CleanLaminatorPageInformation pairs laminator cleaning counters with their
 * intervals, and CardSize lists two card sizes.
 */
using System;
using System.Xml.Serialization;
using Zebra.Printing.ZMJXML;

namespace Zebra.Printing.Communication.ZMInterfaces
{
    /// <summary>
    /// MediaInfo is a class, so a default AllMediaInfo holds four null references.
    /// </summary>
    public struct AllMediaInfo
    {
        public MediaInfo ribbon;
        public MediaInfo film;
        public MediaInfo topLaminate;
        public MediaInfo bottomLaminate;
    }

    /// <summary>
    /// eMode's enum starts at 1, so a default-initialized BlackOpt holds 0 there, which names no
    /// KPanelOptimizationEnum member; set it before use.
    /// </summary>
    public struct BlackOpt
    {
        /// <summary>
        /// eMode comes from the ZMOTIFPRINTERLib enum, while eMonoOption uses the ZMJXML enum,
        /// whose names and values the tests check against the library's enum of the same name.
        /// </summary>
        public ZMOTIFPRINTERLib.KPanelOptimizationEnum eMode;
        public MonoConvTypeEnum eMonoOption;
        public Int32 nThreshold;
        public Int32 nBrightness;
        public Int32 nContrast;
        public Int32 nPreheat;
        public Int32 Contrast;
    }
    
    public struct CalibrationData
    {
        public string Printername;
        public string Command;
        public string LowTorque;
        public string HighTorque;
        public string RPM;
    }

    /// <summary>
    /// SideImageInfo is a class, so front and back are null until assigned.
    /// </summary>
    public struct CardImageInfo
    {
        public SideImageInfo front;
        public SideImageInfo back;
    }

    /// <summary>
    /// With explicit values, a default CardSize is CARD_SIZE_EDGE_TO_EDGE (0).
    /// </summary>
    public enum CardSize
    {
        CARD_SIZE_EDGE_TO_EDGE = 0,
        CARD_SIZE_P640I = 1
    }

    /// <summary>
    /// The counters default to 0, but the three interval fields are MinMaxVal class references and
    /// default to null.
    /// </summary>
    public struct CleanLaminatorPageInformation
    {
        public Int32 cardsSinceLastCleaningInLaminatorCardPath;
        public Int32 cardsSinceLastCleaningInLaminatorOven;
        public Int32 cardsSinceLastCleaningInLaminatorRollers;
        public MinMaxVal laminatorCardPathCleaningInterval;
        public MinMaxVal laminatorOvenCleaningInterval;
        public MinMaxVal laminatorRollerCleaningInterval;
    }
}
