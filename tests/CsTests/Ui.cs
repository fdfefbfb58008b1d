using System;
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

    public static void Click(Control control) {
        typeof(Control).GetMethod("OnClick", BindingFlags.NonPublic | BindingFlags.Instance)!.Invoke(control, new object[] { EventArgs.Empty });
        Application.DoEvents();
    }
}
