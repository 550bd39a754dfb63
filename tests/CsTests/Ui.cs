using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;

// The forms share one message loop and one board stand-in: tests run one at a time.
[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

namespace CsTests
{
    /// <summary>
    /// Drives the forms as a person would under Xvfb: pumps their messages, and answers the message
    /// boxes they show, keeping each box's text. Also sets what the board stand-in reports.
    /// </summary>
    public static class Ui
    {
        static readonly FieldInfo MessageText = typeof(Form).Assembly
            .GetType("System.Windows.Forms.MessageBox+MessageBoxForm")
            .GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);

        /// <summary>Texts of the message boxes that were answered since the last Open.</summary>
        public static readonly List<string> Messages = new List<string>();

        [ThreadStatic] static System.Windows.Forms.Timer answerer;
        static readonly HashSet<Form> answered = new HashSet<Form>();

        /// <summary>Answers the boxes from the message loop of the thread that runs the test.</summary>
        static void Answer()
        {
            if (answerer != null) return;
            answerer = new System.Windows.Forms.Timer { Interval = 20, Enabled = true };
            answerer.Tick += delegate
            {
                foreach (Form f in Application.OpenForms.Cast<Form>().ToList())
                {
                    if (!MessageText.DeclaringType.IsInstanceOfType(f)) continue;
                    if (answered.Add(f)) Messages.Add((string)MessageText.GetValue(f));
                    f.DialogResult = DialogResult.OK;
                    f.Close();
                }
            };
        }

        /// <summary>Lets the forms run until the condition holds; false if it did not within the time.</summary>
        public static bool PumpUntil(Func<bool> condition, int timeoutMs = 5000)
        {
            Answer();
            var watch = Stopwatch.StartNew();
            do
            {
                Application.DoEvents();
                if (condition()) return true;
                Thread.Sleep(5);
            } while (watch.ElapsedMilliseconds < timeoutMs);
            return false;
        }

        /// <summary>Lets the forms run for the given time.</summary>
        public static void Pump(int ms) => PumpUntil(() => false, ms);

        /// <summary>What the board stand-in reports: the device ID of its boards and how many are present.</summary>
        public static void Boards(int id, int count = 1)
        {
            Environment.SetEnvironmentVariable("MCX_BOARD_ID", id.ToString());
            Environment.SetEnvironmentVariable("MCX_BOARDS", count.ToString());
        }

        /// <summary>Shows the form as its program's start does, and lets its Load run.</summary>
        public static T Open<T>(T form) where T : Form
        {
            Messages.Clear();
            Answer();
            form.Show();
            Pump(50);
            return form;
        }
    }
}
