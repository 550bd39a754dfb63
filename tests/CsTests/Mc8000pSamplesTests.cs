/*
 * Drives the sample forms that sit on Mc8000pWrap through their own buttons, text boxes and
 * labels, against the board that Ui.Boards describes, and reads results back only from what the
 * forms show and the message boxes Ui answers. Start sets the device ID, resets the forms' static
 * caches and builds the form, so each test begins from a fresh counter display. The small helpers
 * find controls by name and poll the message loop until a label or a box text appears. Tests run
 * one at a time, since they share Ui's message loop, its Messages list and the environment
 * variables.
 */
using System;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Mc8000pWrap;
using Xunit;

namespace CsTests
{
    /// <summary>
    /// The C# programs on 003 Mc8000pWrap (012 SampleA, 013 SampleB, 014 SampleF, 015 SampleG),
    /// driven through their forms on the board stand-in.
    /// </summary>
    public class Mc8000pSamplesTests
    {
        /// <summary>
        /// Device IDs handed to Ui.Boards; the board-table tests below show the forms accept the
        /// first two and refuse MC8541P.
        /// </summary>
        const int MC8043P = 0xA0A2, MC8080P = 0xA07D, MC8541P = 0xA808;

        /// <summary>
        /// Builds the form as Main does (the constructor opens the board and may show a box) and
        /// shows it unless the constructor closed it. Ui.Messages holds the constructor's boxes.
        /// </summary>
        static T Start<T>(int boardId, Func<T> make) where T : Form
        {
            // The environment variables must be set before make() runs, because the form's
            // constructor opens the board and reads them then.
            Ui.Boards(boardId);
            // The forms keep the values they last showed in static fields: start them at 0 as a
            // new process does, so that each form shows what its board reads.
            foreach (FieldInfo fi in typeof(T).GetFields(BindingFlags.Static | BindingFlags.NonPublic))
                if (fi.Name.StartsWith("Tmp_")) fi.SetValue(null, 0);
                else if (fi.GetValue(null) is int[] cache) Array.Clear(cache, 0, cache.Length);
            // Pumping installs Ui's answer timer and closes any box left over from an earlier
            // test, so the Clear below leaves only this test's boxes.
            Ui.Pump(1);
            Ui.Messages.Clear();
            // A box shown by the constructor runs its own modal loop on this thread; the answer
            // timer already installed above ticks inside it and closes it, and without that the
            // call would block.
            T form = make();
            // An unknown or absent board makes the constructor close the form, and showing a
            // disposed form would throw; the 50 ms pump lets Load and the first timer ticks fill
            // the labels.
            if (!form.IsDisposed) { form.Show(); Ui.Pump(50); }
            return form;
        }

        /// <summary>
        /// Single throws when a name is missing or used twice, so a renamed control fails the test
        /// at once instead of acting on the wrong one.
        /// </summary>
        static T C<T>(Form f, string name) where T : Control => (T)f.Controls.Find(name, true).Single();
        static void Press(Form f, string name) => C<Button>(f, name).PerformClick();
        static string Text(Form f, string name) => C<Control>(f, name).Text;
        /// <summary>
        /// Polls rather than reads once, because the forms update their labels from a timer after
        /// the drive moves.
        /// </summary>
        static bool Shows(Form f, string name, string text, int ms = 5000) => Ui.PumpUntil(() => Text(f, name) == text, ms);
        /// <summary>
        /// Matches a part of any box answered so far, older ones included, not just the latest.
        /// </summary>
        static bool Said(string part, int ms = 5000) => Ui.PumpUntil(() => Ui.Messages.Any(m => m.Contains(part)), ms);

        // ---------------- 012 SampleA ----------------

        [Fact]
        public void SampleA_PlusAndMinus_DriveXOfEachIc_CounterEndsAtSum()
        {
            var f = Start(MC8080P, () => new SampleA.Form1());
            try
            {
                // Trace on IC A: +300 gives 300, then −120 gives 180.
                C<TextBox>(f, "IDC_EDIT_PULSE_A").Text = "300";
                Press(f, "BTN_DRV_PLS_A");
                Assert.True(Shows(f, "LBL_LP_A", "300"));
                C<TextBox>(f, "IDC_EDIT_PULSE_A").Text = "120";
                Press(f, "BTN_DRV_MNS_A");
                Assert.True(Shows(f, "LBL_LP_A", "180"));

                // Trace on IC B: −250 gives −250; the box still holds 250 when plus is pressed, so
                // the counter returns to 0.
                C<TextBox>(f, "IDC_EDIT_PULSE_B").Text = "250";
                Press(f, "BTN_DRV_MNS_B");
                Assert.True(Shows(f, "LBL_LP_B", "-250"));
                Press(f, "BTN_DRV_PLS_B");
                Assert.True(Shows(f, "LBL_LP_B", "0"));
                // No box at all means every typed count passed the form's range check.
                Assert.Empty(Ui.Messages);
            }
            finally { f.Close(); }
        }

        /// <summary>An MC8043P takes pulse counts up to 4294967295: the drive runs on until Stop.</summary>
        [Fact]
        public void SampleA_Stop_StopsRunningDrive()
        {
            var f = Start(MC8043P, () => new SampleA.Form1());
            try
            {
                // 4294967290 is above int's range and inside MC8043P's limit of 4294967295, so the
                // drive is long enough to be stopped partway.
                C<TextBox>(f, "IDC_EDIT_PULSE_A").Text = "4294967290";
                Press(f, "BTN_DRV_PLS_A");
                // Waiting for more than 1000 pulses makes sure the drive is really running before
                // Stop is pressed.
                Assert.True(Ui.PumpUntil(() => int.Parse(Text(f, "LBL_LP_A")) > 1000));
                Press(f, "BTN_STOP_A");
                // Two readings 300 ms apart that match show the counter no longer moves after
                // Stop.
                Ui.Pump(300);
                string stopped = Text(f, "LBL_LP_A");
                Ui.Pump(300);
                Assert.Equal(stopped, Text(f, "LBL_LP_A"));
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleA_Exit_ClosesTheForm()
        {
            var f = Start(MC8080P, () => new SampleA.Form1());
            // The end button must dispose the form; polling covers a close that happens on a later
            // message.
            Press(f, "BTN_END");
            Assert.True(Ui.PumpUntil(() => f.IsDisposed));
        }

        /// <summary>
        /// Each board has its own upper limit, 268435455 on MC8080P and 4294967295 on MC8043P; one
        /// past the limit gets the out-of-range text, while a minus sign or a letter gets the
        /// not-a-number text.
        /// </summary>
        [Theory]
        [InlineData(MC8080P, "IDC_EDIT_PULSE_A", "BTN_DRV_PLS_A", "268435456", "出力パルスが範囲外です。出力パルスは、0～268435455です。")]
        [InlineData(MC8080P, "IDC_EDIT_PULSE_B", "BTN_DRV_MNS_B", "-5", "出力パルスが数値以外です。出力パルスは、0～268435455です。")]
        [InlineData(MC8043P, "IDC_EDIT_PULSE_A", "BTN_DRV_MNS_A", "4294967296", "出力パルスが範囲外です。出力パルスは、0～4294967295です。")]
        [InlineData(MC8043P, "IDC_EDIT_PULSE_A", "BTN_DRV_PLS_A", "12a", "出力パルスが数値以外です。出力パルスは、0～4294967295です。")]
        public void SampleA_BadPulse_ShowsMessageAndDrivesNothing(int board, string box, string button, string typed, string message)
        {
            var f = Start(board, () => new SampleA.Form1());
            try
            {
                C<TextBox>(f, box).Text = typed;
                Press(f, button);
                Assert.True(Said(message));
                // The extra pump gives any drive that wrongly started time to show on the
                // counters, which must both stay 0.
                Ui.Pump(200);
                Assert.Equal("0", Text(f, "LBL_LP_A"));
                Assert.Equal("0", Text(f, "LBL_LP_B"));
            }
            finally { f.Close(); }
        }

        [Theory]
        [InlineData(MC8043P, true, false)]
        [InlineData(MC8080P, true, true)]
        [InlineData(MC8541P, false, false)]
        public void SampleA_BoardTable_OpensKnownBoards_IcBOnlyOnTwoIcBoards(int board, bool opens, bool icB)
        {
            var f = Start(board, () => new SampleA.Form1());
            try
            {
                // The constructor disposes the form only for a board missing from its table, here
                // MC8541P.
                Assert.Equal(!opens, f.IsDisposed);
                if (!opens) { Assert.Equal(new[] { "このデバイスＩＤのボード情報はありません。" }, Ui.Messages); return; }
                // Only the two-IC MC8080P enables the IC B group; MC8043P opens with it disabled.
                Assert.Equal(icB, C<GroupBox>(f, "GRP_IC_B").Enabled);
            }
            finally { f.Close(); }
        }

        /// <summary>With no board the constructor shows its box and closes the form; Main then returns.</summary>
        [Theory]
        [InlineData(typeof(SampleA.Form1))]
        [InlineData(typeof(SampleF.Form1))]
        [InlineData(typeof(SampleG.Form1))]
        public void Main_WithoutBoard_ReturnsAfterTheBox(Type form)
        {
            // A count of 0 boards makes the open fail in each form's constructor.
            Ui.Boards(MC8043P, 0);
            Ui.Pump(1);
            Ui.Messages.Clear();
            // Main is private and static, so it is called by reflection; it returns because the
            // form is already closed, and the one box it showed is answered by the timer Pump
            // installed.
            form.GetMethod("Main", BindingFlags.Static | BindingFlags.NonPublic).Invoke(null, null);
            Assert.Equal(new[] { "ボードをオープンできません！" }, Ui.Messages);
        }

        // ---------------- 013 SampleB ----------------

        [Fact]
        public void SampleB_PlusDrive_EndsWithInterruptMessage()
        {
            // No pulse count is typed, so the form's own default applies, and the counter is
            // expected to end at 10000.
            var f = Start(MC8043P, () => new SampleB.Form1());
            try
            {
                Press(f, "BTN_DRV_PLS_A");
                Assert.True(Ui.PumpUntil(() => int.Parse(Text(f, "LBL_LP_A")) > 0));
                Assert.Empty(Ui.Messages);   // no interrupt before the drive has ended
                Assert.True(Shows(f, "LBL_LP_A", "10000", 5000));
                Assert.True(Said("割込み発生！"));
                // The box appears only once the drive has ended and names board 0 and X axis RR3
                // as 0x8000, the same bit value as MR1.BIT15.
                Assert.Equal(new[] { "割込み発生！ ボード番号 = 0\r\nX軸RR3 = 0x8000" }, Ui.Messages);
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleB_MinusDriveOnIcB_ShowsBothIcsRr3()
        {
            // MC8080P has two ICs, so the interrupt box lists RR3 of both ICs: 0x0000 for IC A,
            // which did not drive, and 0x8000 for IC B.
            var f = Start(MC8080P, () => new SampleB.Form1());
            try
            {
                Press(f, "BTN_DRV_MNS_B");
                Assert.True(Ui.PumpUntil(() => int.Parse(Text(f, "LBL_LP_B")) < 0));
                Assert.Empty(Ui.Messages);
                Assert.True(Shows(f, "LBL_LP_B", "-10000", 5000));
                Assert.True(Said("割込み発生！"));
                Assert.Equal(new[] { "割込み発生！ ボード番号 = 0\r\nX軸RR3 ( IC-A ) = 0x0000\r\nX軸RR3 ( IC-B ) = 0x8000" }, Ui.Messages);
                // IC A's counter stays 0, which shows the minus drive went only to IC B.
                Assert.Equal("0", Text(f, "LBL_LP_A"));
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleB_Stop_StopsTheDrive()
        {
            var f = Start(MC8043P, () => new SampleB.Form1());
            try
            {
                Press(f, "BTN_DRV_PLS_A");
                Assert.True(Ui.PumpUntil(() => int.Parse(Text(f, "LBL_LP_A")) > 0));
                Press(f, "BTN_STOP_A");
                Ui.Pump(300);
                string stopped = Text(f, "LBL_LP_A");
                Ui.Pump(300);
                Assert.Equal(stopped, Text(f, "LBL_LP_A"));
                // Stopped below the default 10000 proves the stop cut the drive short instead of
                // letting it finish.
                Assert.True(int.Parse(stopped) < 10000);
            }
            finally { f.Close(); }
        }

        [Theory]
        [InlineData(MC8043P, true)]
        [InlineData(MC8541P, false)]
        public void SampleB_BoardTable_UnknownBoardClosesTheForm(int board, bool opens)
        {
            var f = Start(board, () => new SampleB.Form1());
            try
            {
                Assert.Equal(!opens, f.IsDisposed);
                // A known board opens without any box; an unknown one gets exactly the one
                // no-board-information box.
                Assert.Equal(opens ? new string[0] : new[] { "このデバイスＩＤのボード情報はありません。" }, Ui.Messages);
                if (opens) Assert.False(C<GroupBox>(f, "GRP_IC_B").Enabled);
            }
            finally { f.Close(); }
        }

        // ---------------- 014 SampleF ----------------

        /// <summary>
        /// Each run button moves the counters and ends at its data end point on X, Y, Z (the counters start at 0 after the open).
        /// BP: plus bits less minus bits per axis; CIP: the sum of the relative end points.
        /// </summary>
        [Theory]
        [InlineData("IDC_2BP", 0, 0, 0)]
        [InlineData("IDC_2BP_BG1", 0, 0, 0)]
        [InlineData("IDC_2BP_2", 20, 10, 0)]
        [InlineData("IDC_2BP_BG2", 20, 10, 0)]
        [InlineData("IDC_3BP", 20, 10, -20)]
        [InlineData("IDC_3BP_BG", 20, 10, -20)]
        [InlineData("IDC_2CIP_1", 12000, 0, 0)]
        [InlineData("IDC_2CIP_BG1", 12000, 0, 0)]
        [InlineData("IDC_2CIP_2", 0, 0, 0)]
        [InlineData("IDC_2CIP_BG2", 0, 0, 0)]
        [InlineData("IDC_3CIP", -1500, 1000, 3000)]
        [InlineData("IDC_3CIP_BG", -1500, 1000, 3000)]
        public void SampleF_Run_ReportsSuccessAndEndsAtDataEndPoint(string button, int x, int y, int z)
        {
            var f = Start(MC8043P, () => new SampleF.Form1());
            try
            {
                // Counters start at 0 after the open, as the theory's summary says; the larger
                // range makes each run short enough for the 10 s limit.
                MC8000P.Nmc_Range(0, 0, AXIS.ALL, 8000);   // 100 times the sample's speed: short runs
                // Kept across polls, so a counter that moved at any poll counts, which proves that
                // runs ending back at 0, 0 did move; the wait also needs the success box.
                bool moved = false;
                Press(f, button);
                Assert.True(Ui.PumpUntil(() => (moved |= Text(f, "IDC_STATIC_X_LP") != "0" || Text(f, "IDC_STATIC_Y_LP") != "0")
                                               && Ui.Messages.Any(m => m.Contains("正常終了")), 10000));
                Assert.True(Shows(f, "IDC_STATIC_X_LP", x.ToString()));
                Assert.True(Shows(f, "IDC_STATIC_Y_LP", y.ToString()));
                Assert.True(Shows(f, "IDC_STATIC_Z_LP", z.ToString()));
                // The board display box is off by default, so only the result box should appear.
                Assert.DoesNotContain(Ui.Messages, m => m.Contains("ボード番号"));
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleF_BgRunWithBoardDisplay_ShowsBoardAndIcFromMessage()
        {
            var f = Start(MC8043P, () => new SampleF.Form1());
            try
            {
                MC8000P.Nmc_Range(0, 0, AXIS.ALL, 8000);
                // With board display on, a box naming board 0 and IC 0 comes before the success
                // box, which is why First is checked.
                C<CheckBox>(f, "IDC_CHK_BD_DISP").Checked = true;
                Press(f, "IDC_2CIP_BG1");
                Assert.True(Said("正常終了", 10000));
                Assert.Equal("メッセージを受信しました\r\nボード番号 = 0\r\nIC番号     = 0", Ui.Messages.First());
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleF_LpClear_ZeroesTheCounters()
        {
            var f = Start(MC8043P, () => new SampleF.Form1());
            try
            {
                MC8000P.Nmc_Range(0, 0, AXIS.ALL, 8000);
                // The run leaves Z at 3000, so the clear has nonzero counters to zero.
                Press(f, "IDC_3CIP");
                Assert.True(Shows(f, "IDC_STATIC_Z_LP", "3000", 10000));
                Assert.True(Said("正常終了"));
                Press(f, "IDC_LP_CLR");
                Assert.True(Shows(f, "IDC_STATIC_X_LP", "0"));
                Assert.True(Shows(f, "IDC_STATIC_Y_LP", "0"));
                Assert.True(Shows(f, "IDC_STATIC_Z_LP", "0"));
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleF_IpStop_StopsRunWithUserStop()
        {
            var f = Start(MC8043P, () => new SampleF.Form1());
            try
            {
                // No range change here, so the run keeps the form's own slower speed, leaving time
                // to stop it before X reaches its end point of 20.
                Press(f, "IDC_2BP_2");
                Assert.True(Ui.PumpUntil(() => Text(f, "IDC_STATIC_X_LP") != "0"));
                Press(f, "IDC_IP_STOP");
                Assert.True(Said("ユーザーが中断しました"));
                Ui.Pump(100);
                // X below 20 after the user-stop box shows the run stopped before its end point.
                Assert.True(int.Parse(Text(f, "IDC_STATIC_X_LP")) < 20);
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleF_Timer_ShowsRegistersPositionAndSpeed()
        {
            var f = Start(MC8043P, () => new SampleF.Form1());
            try
            {
                Assert.True(Shows(f, "IDC_STATIC_X_RR1", "○○○○○○○○　○○○○○○○●"));   // LP 0 >= COMP+ 0
                MC8000P.Nmc_Range(0, 0, AXIS.ALL, 80000);   // 10 times the sample's speed
                Press(f, "IDC_3CIP");
                Assert.True(Shows(f, "IDC_STATIC_RR0", "○○○○○○●●　○○○○○●●●"));    // interpolating X, Y, Z
                // The speed label reads 100 during the run at this range and 0 once the run has
                // ended.
                Assert.True(Shows(f, "IDC_STC_SPD_X", "100"));
                Assert.True(Said("正常終了", 10000));
                Assert.True(Shows(f, "IDC_STATIC_RR0", "○○○○○○○○　○○○○○○○○"));
                Assert.True(Shows(f, "IDC_STATIC_X_RR1", "○○○○○○○○　○○○○○○●○"));   // LP -1500 < COMP- 0
                Assert.True(Shows(f, "IDC_STC_SPD_X", "0"));
            }
            finally { f.Close(); }
        }

        /// <summary>The result codes that the window messages carry, and the box each shows.</summary>
        [Theory]
        [InlineData(0x401, 0x102, "正常終了")]
        [InlineData(0x401, 0x101, null)]
        [InlineData(0x401, 0x111, "指定した補間データ数が範囲外です")]
        [InlineData(0x401, 0x112, "既に補間実行中です")]
        [InlineData(0x401, 0x114, "メモリを確保できませんでした")]
        [InlineData(0x401, 0x121, "補間が途中で停止しました")]
        [InlineData(0x401, 0x122, "ユーザーが中断しました")]
        [InlineData(0x401, 0x123, "MC8043Pでエラー発生")]
        [InlineData(0x402, 0x202, "正常終了")]
        [InlineData(0x402, 0x201, null)]
        [InlineData(0x402, 0x213, "スレッドを起動できませんでした")]
        [InlineData(0x402, 0x215, "指定したコマンドが間違っています")]
        [InlineData(0x402, 0x222, "ユーザーが中断しました")]
        [InlineData(0x402, 0x223, "MC8043Pでエラー発生")]
        public void SampleF_ResultCodeMessages(int msg, int code, string text)
        {
            // Sends the result messages straight to the form instead of running an interpolation:
            // 0x401 carries the BP codes and 0x402 the CIP codes listed in Nmc_Status, and the
            // plain error codes 0x101 and 0x201 show no box.
            var f = Start(MC8043P, () => new SampleF.Form1());
            try
            {
                // The result code travels in LParam, with WParam zero.
                var m = Message.Create(f.Handle, msg, IntPtr.Zero, (IntPtr)code);
                // WndProc is protected, so reflection calls it; invoking the Control method
                // dispatches to the form's override.
                typeof(Control).GetMethod("WndProc", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(f, new object[] { m });
                Ui.Pump(100);
                Assert.Equal(text == null ? new string[0] : new[] { text }, Ui.Messages);
            }
            finally { f.Close(); }
        }

        [Theory]
        [InlineData(MC8043P, false)]
        [InlineData(MC8080P, true)]
        public void SampleF_BoardCheck_WarnsWithoutInterpolation(int board, bool warns)
        {
            var f = Start(board, () => new SampleF.Form1());
            try
            {
                // MC8080P gets the no-interpolation warning box; MC8043P gets none.
                Assert.Equal(warns ? new[] { "このボードは MC8080P です。補間機能がありません。\r\nサンプルプログラムを終了して下さい。" } : new string[0], Ui.Messages);
            }
            finally { f.Close(); }
        }

        // ---------------- 015 SampleG ----------------

        /// <summary>Both modes on both IC kinds: the axis, stood away from 0, ends its home search at 0.</summary>
        [Theory]
        [InlineData(MC8043P, "MODE1", "X")]
        [InlineData(MC8043P, "MODE1", "U")]
        [InlineData(MC8080P, "MODE1", "Y")]
        [InlineData(MC8080P, "MODE2", "Z")]
        [InlineData(MC8080P, "MODE2", "X")]
        public void SampleG_HomeSearch_EndsAtZero(int board, string mode, string axis)
        {
            var f = Start(board, () => new SampleG.Form1());
            try
            {
                // Enum.Parse turns the axis letter into its AXIS bit, and setting the counter to
                // 5000 gives the home search a distance to cover.
                MC8000P.Nmc_Lp(0, 0, (AXIS)Enum.Parse(typeof(AXIS), axis), 5000);
                // Waiting for the form to show 5000 makes sure the start position is in place
                // before the run.
                Assert.True(Shows(f, "IDC_STATIC_" + axis + "_LP", "5000"));
                // The button name is built from mode and axis, so every pair in the theory must
                // exist as a button on the form.
                Press(f, "IDC_BUTTON_" + mode + "_" + axis + "_RUN");
                Assert.True(Shows(f, "IDC_STATIC_" + axis + "_LP", "0"));
            }
            finally { f.Close(); }
        }

        [Theory]
        [InlineData(MC8043P, false)]
        [InlineData(MC8080P, true)]
        public void SampleG_Mode2_DisabledOnMc8043p(int board, bool enabled)
        {
            var f = Start(board, () => new SampleG.Form1());
            try
            {
                // MODE2 is enabled only on MC8080P, and neither board shows a box for it.
                Assert.Equal(enabled, C<GroupBox>(f, "IDC_STATIC_MODE2").Enabled);
                Assert.Empty(Ui.Messages);
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleG_Stop_StopsTheHomeSearch()
        {
            var f = Start(MC8080P, () => new SampleG.Form1());
            try
            {
                MC8000P.Nmc_Lp(0, 0, AXIS.Y, 5000);
                Press(f, "IDC_BUTTON_MODE1_Y_RUN");
                // Stop right after the start; the counter staying above 1500 shows the search did
                // not run on to 0.
                Press(f, "IDC_BUTTON_Y_STOP");
                Ui.Pump(300);
                Assert.True(int.Parse(Text(f, "IDC_STATIC_Y_LP")) > 1500);
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleG_Timer_ShowsRegistersPositionAndSpeed()
        {
            var f = Start(MC8043P, () => new SampleG.Form1());
            try
            {
                Assert.True(Shows(f, "IDC_STATIC_Z_RR1", "○○○○○○○○　○○○○○○○●"));   // LP >= COMP+ (0)
                MC8000P.Nmc_Lp(0, 0, AXIS.Z, 5000);
                Press(f, "IDC_BUTTON_MODE1_Z_RUN");
                Assert.True(Shows(f, "IDC_STATIC_RR0", "○○○○○○○○　○○○○○●○○"));    // Z driving
                // The Z speed label reads 2000 while the search drives, and RR0 returns to all off
                // once Z is back at 0.
                Assert.True(Shows(f, "IDC_STC_SPD_Z", "2000"));
                Assert.True(Shows(f, "IDC_STATIC_Z_LP", "0"));
                Assert.True(Shows(f, "IDC_STATIC_RR0", "○○○○○○○○　○○○○○○○○"));
            }
            finally { f.Close(); }
        }

        [Fact]
        public void SampleG_LpClear_ZeroesTheCounters()
        {
            var f = Start(MC8043P, () => new SampleG.Form1());
            try
            {
                // AXIS.ALL (15) sets all four counters to 777 at once; waiting on U, the last one,
                // shows the timer has displayed the new values.
                MC8000P.Nmc_Lp(0, 0, AXIS.ALL, 777);
                Assert.True(Shows(f, "IDC_STATIC_U_LP", "777"));
                Press(f, "IDC_BUTTON_CLEAR");
                // Each of the four axes must read 0 after the clear button.
                foreach (string a in new[] { "X", "Y", "Z", "U" })
                    Assert.True(Shows(f, "IDC_STATIC_" + a + "_LP", "0"));
            }
            finally { f.Close(); }
        }
    }
}
