/*
 * Uses reflection to check the enums in the ZMOTIFPRINTERLib namespace of the assembly that holds
 * ErrorCodes. It requires exactly 24 of them, each carrying a Guid attribute and a TypeIdentifier
 * scoped to the library under its own full name. It also checks that DataSourceEnum values behave
 * as bit flags.
 */
using System;
using System.Linq;
using System.Runtime.InteropServices;
using Xunit;

namespace PrinterComm.Tests
{
    public class ComEnumsTests
    {
        [Fact]
        public void EnumsCarryTheLibraryNumbersAndIdentity()
        {
            Type[] enums = typeof(ErrorCodes).Assembly.GetTypes()
                .Where(t => t.IsEnum && t.Namespace == "ZMOTIFPRINTERLib").ToArray();
            // The count is exact, so adding or removing an enum in that namespace fails the test.
            Assert.Equal(24, enums.Length);
            foreach (Type type in enums)
            {
                Assert.NotNull(type.GetCustomAttributes(typeof(GuidAttribute), false).SingleOrDefault());
                var identifier = (TypeIdentifierAttribute)type.GetCustomAttributes(typeof(TypeIdentifierAttribute), false).Single();
                Assert.Equal("1d2498aa-d4eb-4f0c-975e-c7b157b0c2da", identifier.Scope);
                Assert.Equal("ZMOTIFPRINTERLib." + type.Name, identifier.Identifier);
            }

            Type dataSource = enums.Single(t => t.Name == "DataSourceEnum");
            int track1 = (int)Enum.Parse(dataSource, "Track1Data");
            int track3 = (int)Enum.Parse(dataSource, "Track3Data");
            // Together with the next check, this forces one of the two tracks to be 1 and the
            // other to be 4.
            Assert.Equal(5, track1 | track3);
            // v & (v - 1) is zero only for 0 or a power of two, e.g. 4 & 3 = 0 passes, 6 & 5 = 4
            // fails.
            Assert.All(Enum.GetValues(dataSource).Cast<int>(), v => Assert.Equal(0, v & (v - 1)));
        }
    }
}
