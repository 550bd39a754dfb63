using System.Windows.Forms;
using VBSample;
using Xunit;

namespace CsTests
{
    /// <summary>008's C# sample VBSample.Form1: boards 0-3 through 007's MC8043P_DLL, on the board stand-in.</summary>
    public class Part008CsTests
    {
        [Fact]
        public void Load_OpensBoards0To3_NamesEachMissingOne()
        {
            Ui.Boards(0xA0A2, 2);
            var f = Ui.Open(new Form1());
            try
            {
                Assert.Equal(new[] { "ボード番号 2 のボードがありません", "ボード番号 3 のボードがありません" }, Ui.Messages.ToArray());
                Assert.True(f.Timer1.Enabled);
                // set up: the pulse count and the counter of an open board
                f.Command4.PerformClick();
                Assert.True(Ui.PumpUntil(() => f.Text4.Text == "-10000", 3000), "LP = " + f.Text4.Text);
                Assert.Equal("0", f.Text1.Text);
            }
            finally
            {
                f.Close();
            }
        }

        [Fact]
        public void PlusMinus_DriveThatBoardsXAxisByThePulsesTyped()
        {
            Ui.Boards(0xA0A2, 2);
            var f = Ui.Open(new Form1());
            try
            {
                f.Text3.Text = "500";
                f.Command5.PerformClick();
                Assert.True(Ui.PumpUntil(() => f.Text4.Text == "500"), "LP = " + f.Text4.Text);
                f.Text3.Text = "200";
                f.Command4.PerformClick();
                Assert.True(Ui.PumpUntil(() => f.Text4.Text == "300"), "LP = " + f.Text4.Text);
                Ui.Pump(100);
                Assert.Equal(new[] { "0", "300" }, new[] { f.Text1.Text, f.Text4.Text });
                // a board that is not present is not driven
                f.Text7.Text = "500";
                f.Command9.PerformClick();
                Ui.Pump(100);
                Assert.Equal("0", f.Text8.Text);
            }
            finally
            {
                f.Close();
            }
        }

        /// <summary>The exit button ends the process (Environment.Exit), which would end the test
        /// runner too: closing the window takes the same close of all boards; exit was run by hand.</summary>
        [Fact]
        public void Close_ClosesAllBoards()
        {
            Ui.Boards(0xA0A2, 2);
            var f = Ui.Open(new Form1());
            Ui.Messages.Clear();
            f.Close();
            Assert.Empty(Ui.Messages.ToArray());
            Assert.Equal(0, MC8043P_DLL.CloseMC8043P(0));
        }

        [Theory]
        [InlineData("-1", true)]
        [InlineData("4294967295", false)]
        public void CheckPulse_RefusesACountOutOfRange(string pulses, bool refused)
        {
            Ui.Boards(0xA0A2, 1);
            var f = Ui.Open(new Form1());
            try
            {
                Ui.Messages.Clear();
                f.Text2.Text = pulses;
                f.Command1.PerformClick();
                Ui.Pump(100);
                Assert.Equal(refused ? new[] { "出力パルスが範囲外です。出力パルスは、0～4294967295です。" } : new string[0], Ui.Messages.ToArray());
                Assert.Equal(refused, f.Text1.Text == "0");
                MC8043P_DLL.Nmc_Command(0, 1, 0x27);
            }
            finally
            {
                f.Close();
            }
        }
    }
}
