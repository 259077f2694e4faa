/*
 * Checks that sample numbers map to their named ErrorCodes and that 21007 is undefined. It also
 * checks that every code from 1000 up sits in a thousand-block whose x000 member ends in
 * _GROUP_BEGIN and whose x999 member is the matching _GROUP_END.
 */
using System;
using Xunit;

namespace PrinterComm.Tests
{
    public class ErrorCodesTests
    {
        [Fact]
        public void ReportedNumberNamesItsCodeInsideItsGroup()
        {
            Assert.Equal(ErrorCodes.ERR_MED_CARD_JAM, (ErrorCodes)4003);
            Assert.Equal(ErrorCodes.ERR_ENG_CARD_JAM_MAG, (ErrorCodes)7035);
            Assert.Equal(ErrorCodes.ERR_STACKER_FW_MISSING, (ErrorCodes)21010);
            Assert.False(Enum.IsDefined(typeof(ErrorCodes), 21007));

            foreach (ErrorCodes code in Enum.GetValues<ErrorCodes>())
            {
                // Integer division, e.g. 7035 / 1000 = 7, gives begin 7000 and end 7999, while
                // codes below 1000 give block 0 and are skipped.
                int block = (int)code / 1000;
                if (block == 0)
                    continue;
                // An undefined value prints as its digits, so a missing begin member fails
                // EndsWith.
                string begin = ((ErrorCodes)(block * 1000)).ToString();
                Assert.EndsWith("_GROUP_BEGIN", begin);
                Assert.Equal(begin.Replace("_BEGIN", "_END"), ((ErrorCodes)(block * 1000 + 999)).ToString());
            }
        }
    }
}
