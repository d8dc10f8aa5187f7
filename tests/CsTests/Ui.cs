using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

namespace CsTests
{
    /// <summary>
    /// Drives a program's form as a user would: finds its controls by name and raises the handler
    /// that a control's event runs.
    /// </summary>
    public static class Ui
    {
        public static Control Ctl(Form form, string name) => form.Controls.Find(name, true)[0];

        public static void Raise(Control target, string eventName) =>
            target.GetType().GetMethod("On" + eventName, BindingFlags.Instance | BindingFlags.NonPublic).Invoke(target, new object[] { EventArgs.Empty });

        public static void Click(Form form, string name) => Raise(Ctl(form, name), "Click");
    }

    /// <summary>
    /// Answers the modal MessageBox dialogs that a test's action opens: a WinForms Timer on the
    /// test's thread finds the open dialog, records its caption and text and closes it. Answers are
    /// used in order, "Yes" or "No", for a Yes/No box.
    /// </summary>
    public sealed class Dialogs : IDisposable
    {
        public readonly List<string> Captions = new List<string>();
        public readonly List<string> Texts = new List<string>();
        private readonly Queue<string> answers;
        private readonly Timer timer = new Timer { Interval = 20 };

        public Dialogs(params string[] answers)
        {
            this.answers = new Queue<string>(answers);
            timer.Tick += Answer;
            timer.Start();
        }

        private void Answer(object sender, EventArgs e)
        {
            var dialog = Application.OpenForms.Cast<Form>().LastOrDefault(f => f.Modal && f.Visible);
            if (dialog == null)
                return;
            const BindingFlags hidden = BindingFlags.Instance | BindingFlags.NonPublic;
            Captions.Add(dialog.Text);
            Texts.Add((string)dialog.GetType().GetField("msgbox_text", hidden).GetValue(dialog));
            var buttons = (MessageBoxButtons)dialog.GetType().GetField("msgbox_buttons", hidden).GetValue(dialog);
            dialog.DialogResult = buttons == MessageBoxButtons.YesNo ? (DialogResult)Enum.Parse(typeof(DialogResult), answers.Dequeue()) : DialogResult.OK;
        }

        public void Dispose() => timer.Dispose();
    }
}
