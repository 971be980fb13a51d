/*
 * Unit tests pin down how Common rounds numbers, replaces database and empty values, and builds a
 * version string, using one shared instance.
 */
using System;
using Xunit;

namespace Trade
{
    public class CommonTest
    {
        private readonly Common common = new Common();

        /// <summary>
        /// Rounding goes away from zero at the given digit. 1.231 at 2 places gives 1.24, and a
        /// digit of -1 rounds at the tens, so 1231 becomes 1240.
        /// </summary>
        [Theory]
        [InlineData(1.231, 2, 1.24)]
        [InlineData(-1.231, 2, -1.24)]
        [InlineData(1231.0, -1, 1240.0)]
        [InlineData(0.00001, 2, 0.01)]
        public void getNumericAlignedRoundsAwayFromZero(double value, int digit, double expected)
        {
            Assert.Equal(expected, common.getNumericAligned(value, digit));
        }

        [Fact]
        public void NullConversionsReplaceOnlyDBNull()
        {
            Assert.Equal("", common.NullToString(DBNull.Value));
            // Only DBNull is replaced, so a plain null passes through unchanged.
            Assert.Null(common.NullToString(null));
            Assert.Equal(0, common.NullToNumeric(DBNull.Value));
            Assert.Equal(7.5, common.NullToNumeric(7.5));
            Assert.False(common.NullToBoolean(DBNull.Value));
            Assert.True(common.NullToBoolean("True"));
        }

        [Fact]
        public void EmptyConversionsReplaceNothingAndEmptyString()
        {
            Assert.Equal(0, common.NothingToNumeric(null));
            Assert.Equal(0, common.NothingToNumeric(""));
            // Non-empty text comes back as given rather than parsed, so numeric and non-numeric
            // strings both stay strings.
            Assert.Equal("12", common.NothingToNumeric("12"));
            Assert.Equal("abc", common.NothingToNumeric("abc"));
            Assert.Equal("", common.NothingToString(null));
            Assert.Equal("x", common.NothingToString("x"));
            Assert.Null(common.ValueToNull(DBNull.Value));
            Assert.Null(common.ValueToNull(""));
            Assert.Equal("x", common.ValueToNull("x"));
        }

        [Fact]
        public void getProgramVerJoinsTitleModeAndVersion()
        {
            // The parts are joined with a full-width space, not an ASCII space.
            Assert.Equal("Title　Mode　Ver 1.2.3", common.getProgramVer("Title", "Mode", "1.2.3"));
        }
    }
}
