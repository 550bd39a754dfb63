using System;
using _Controller;
using Mc8043pWrap;
using SampleI;
using Sysmac.Controller.Wrapper;
using Xunit;

namespace CsTests
{
    /// <summary>The two libraries nothing in the tree calls: 005 Mc8043pWrap and 006 SampleI.</summary>
    public class LibrariesTests
    {
        /// <summary>005: open board 0, set a pulse count, start a fixed + drive, read the position counter back.</summary>
        [Fact]
        public void Mc8043pWrap_FixedDriveMovesLogicalPosition()
        {
            Ui.Boards(0xA0A2);
            Assert.True(MC8043P.OpenMC8043P(0));
            try
            {
                MC8043P.Nmc_Range(0, AXIS.X, 8000000);
                MC8043P.Nmc_Speed(0, AXIS.X, 4000);
                MC8043P.Nmc_Pulse(0, AXIS.X, 500);
                MC8043P.Nmc_Command(0, AXIS.X, CMD.CMD_F_DRV_P);
                Assert.True(Ui.PumpUntil(() => MC8043P.Nmc_ReadLp(0, AXIS.X) == 500, 3000),
                    "LP = " + MC8043P.Nmc_ReadLp(0, AXIS.X));
            }
            finally
            {
                MC8043P.CloseMC8043P(0);
            }
        }

        /// <summary>006: connected only with a controller, a link, and the link open.</summary>
        [Theory]
        [InlineData(true, true, true, true)]
        [InlineData(false, false, false, false)]
        [InlineData(true, false, false, false)]
        [InlineData(true, true, false, false)]
        public void SampleI_IsConnected(bool controller, bool link, bool open, bool expected)
        {
            var util = new SAMPLEI_Util();
            if (controller)
                util._ctrl = new Controller { CommController = link ? new CommController { IsOpen = open } : null };
            Assert.Equal(expected, util.isConnected());
        }
    }
}
