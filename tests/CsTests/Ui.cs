using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

/// <summary>Drives a program's form as a user would: shown, so that its Load runs, and clicked.</summary>
static class Ui {
    public static T Shown<T>(T form) where T : Form {
        form.Show();
        Application.DoEvents();
        return form;
    }

    /// <summary>Calls a control's protected On… method, as Windows does for a user's click or scroll.</summary>
    public static void Raise(Control control, string method, EventArgs args) {
        control.GetType().GetMethod(method, BindingFlags.NonPublic | BindingFlags.Instance, null, new[] { args.GetType() }, null)!.Invoke(control, new object[] { args });
        Application.DoEvents();
    }

    public static void Click(Control control) => Raise(control, "OnClick", EventArgs.Empty);

    /// <summary>
    /// Lays the files of NNN_Name/data/, which stands for drive c:\, into the current folder under
    /// the one file name that their Windows path is on Linux, as the README's start command does.
    /// </summary>
    public static void LayOut(string program) {
        var top = AppDomain.CurrentDomain.BaseDirectory;
        while (!File.Exists(Path.Combine(top, "Programme.slnx")))
            top = Path.GetDirectoryName(top.TrimEnd('/'))!;
        var data = Path.Combine(top, program, "data");
        foreach (var file in Directory.GetFiles(data, "*", SearchOption.AllDirectories))
            File.Copy(file, "c:" + file.Substring(data.Length).Replace('/', '\\'), true);
    }

    static readonly Queue<string?> Answers = new();
    static readonly List<string> Messages = new();
    static readonly Timer Answerer = new() { Interval = 50 };

    static Ui() => Answerer.Tick += (_, _) => AnswerOne();

    /// <summary>
    /// Answers the dialogs that the next action opens, one answer each, from a timer started before
    /// it, as a user would: a message box gets the button with the answer's text pressed; a file
    /// dialog gets the answer as its file name and is confirmed, or is cancelled for null. Returns
    /// the texts that the message boxes showed, filled as they are answered.
    /// </summary>
    public static List<string> Answer(params string?[] answers) {
        Answers.Clear();
        foreach (var answer in answers) Answers.Enqueue(answer);
        Messages.Clear();
        Answerer.Start();
        return Messages;
    }

    static void AnswerOne() {
        var dialog = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Modal);
        if (dialog == null || Answers.Count == 0) {
            if (Answers.Count == 0) Answerer.Stop();
            return;
        }
        var answer = Answers.Dequeue();
        var message = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
        if (message != null) {
            Messages.Add((string)message.GetValue(dialog));
            dialog.Controls.OfType<Button>().First(b => b.Text == answer).PerformClick();
        } else if (answer == null) {
            ((Button)dialog.CancelButton).PerformClick();
        } else {
            dialog.Controls.OfType<ComboBox>().Last(c => c.GetType() == typeof(ComboBox)).Text = answer;
            ((Button)dialog.AcceptButton).PerformClick();
        }
    }
}
