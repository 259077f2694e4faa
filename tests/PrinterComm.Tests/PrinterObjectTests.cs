/*
 * Uses reflection to check the field types of BlackOpt. eMode must use the library's
 * KPanelOptimizationEnum, and its default value must name no member. eMonoOption must use the
 * ZMJXML MonoConvTypeEnum, whose name-value pairs must match the library enum in order. It also
 * checks that both CardSize enums default to edge-to-edge.
 */
using System;
using System.Linq;
using System.Reflection;
using Zebra.Printing.Communication;
using Xunit;

namespace PrinterComm.Tests
{
    public class PrinterObjectTests
    {
        [Fact]
        public void RecordsAreTypedByTheLibraryAndZmjxmlEnums()
        {
            FieldInfo eMode = typeof(BlackOpt).GetField("eMode");
            Assert.Equal("ZMOTIFPRINTERLib.KPanelOptimizationEnum", eMode.FieldType.FullName);
            Assert.False(Enum.IsDefined(eMode.FieldType, eMode.GetValue(default(BlackOpt))));

            Type mono = typeof(BlackOpt).GetField(nameof(BlackOpt.eMonoOption)).FieldType;
            Assert.Equal(typeof(Zebra.Printing.ZMJXML.MonoConvTypeEnum), mono);
            Type libraryMono = typeof(BlackOpt).Assembly.GetType("ZMOTIFPRINTERLib.MonoConvTypeEnum");
            // Sequences are compared pair by pair in order, so the same members declared in a
            // different order would fail.
            Assert.Equal(
                Enum.GetNames(libraryMono).Select(n => (n, (int)Enum.Parse(libraryMono, n))),
                Enum.GetNames(mono).Select(n => (n, (int)Enum.Parse(mono, n))));

            // The unqualified CardSize and the ZMInterfaces CardSize are checked separately, and
            // each must default to its edge-to-edge member.
            Assert.Equal(CardSize.CARD_SIZE_EDGE_TO_EDGE, default(CardSize));
            Assert.Equal(
                Zebra.Printing.Communication.ZMInterfaces.CardSize.CARD_SIZE_EDGE_TO_EDGE,
                default(Zebra.Printing.Communication.ZMInterfaces.CardSize));
        }
    }
}
