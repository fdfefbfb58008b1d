/*
 * Runs the Klemp9 form through a user's steps and checks what it shows, saves and prints. Each
 * test starts from Start. Start copies the program's data files to the names their Windows paths
 * get on Linux, can remove the diagnosis file, and empties the form's static log before showing a
 * fresh form so that its Load reads those files. Scrolled and Fertig act on that form and return
 * what its label shows. Dialogs opened by a click are answered by Ui.Answer, queued before that
 * click. The tests share these files and the static log, and the assembly runs them one at a time.
 */
using System;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Xunit;

public class Klemp9Tests {
    /// <summary>
    /// On Linux each of these is a single file name with backslashes, in the current folder, as
    /// Ui.LayOut writes it.
    /// </summary>
    const string DiagnoseTxt = "c:\\Basic\\Test\\Diagnose.txt", PsychoX = "c:\\Basic\\Test\\PsychoX.txt";
    /// <summary>
    /// The lines expected from the laid-out Diagnose.txt, in scrollbar order from position 1.
    /// </summary>
    static readonly string[] Diagnoses = { "Du bist völlig normal.", "Das kommt von deiner Kindheit.", "Du brauchst dringend Urlaub.",
        "Zu viel Arbeit, zu wenig Schlaf!", "Sprich mit deiner Katze darüber.", "Das wächst sich wieder aus.", "Mehr Schokolade hilft.", "Du denkst zu viel nach." };

    /// <summary>Starts the program anew: its files laid out, its log empty as in a new process.</summary>
    static Klemp9.Form1 Start(bool withDiagnoses = true) {
        Ui.LayOut("011_Klemp9");
        // Deleting after the lay-out lets a test see how the form behaves when the file is
        // missing.
        if (!withDiagnoses) File.Delete(DiagnoseTxt);
        ((Collection)typeof(Klemp9.Form1).GetField("Psycho", BindingFlags.NonPublic | BindingFlags.Static)!.GetValue(null)).Clear();
        // The log is a static Collection that outlives each form, so it is cleared above before
        // this form is shown and its Load runs.
        return Ui.Shown(new Klemp9.Form1());
    }

    /// <summary>What the label shows with the scrollbar moved to each position.</summary>
    static string[] Scrolled(Klemp9.Form1 f) => Enumerable.Range(1, f.HScrollBar1.Maximum).Select(i => {
        // Positions run from 1 to Maximum, so eight diagnoses need Maximum 8, one text per
        // position.
        f.HScrollBar1.Value = i;
        // Setting Value does not raise Scroll, so the event is raised as if the thumb were dropped
        // at i.
        Ui.Raise(f.HScrollBar1, "OnScroll", new ScrollEventArgs(ScrollEventType.ThumbPosition, i));
        return f.Label1.Text;
    }).ToArray();

    /// <summary>Types each text and clicks Fertig; returns the log lines that this makes.</summary>
    static string[] Fertig(Klemp9.Form1 f, params string[] texts) => texts.SelectMany(text => {
        f.TextBox1.Text = text;
        f.Button2.PerformClick();
        // Input and diagnosis come in pairs, so two texts give four log lines in this order.
        return new[] { text, f.Label1.Text };
    }).ToArray();

    [Fact]
    public void StartReadsTheDiagnosesAndTheScrollbarShowsEach() {
        using var f = Start();
        Assert.Equal("Seelenklempner II", f.Text);
        Assert.Equal(Diagnoses, Scrolled(f));
    }

    [Fact]
    public void WithoutTheFileItUsesItsOwnThreeLines() {
        using var f = Start(withDiagnoses: false);
        Assert.Equal("Seelenlosklempner II", f.Text);
        Assert.Equal(new[] { "Keine Sprechstunde", "Praxis geschlossen", "Hilf dir selbst!" }, Scrolled(f));
    }

    [Fact]
    public void FertigShowsADiagnosisFromTheFile() {
        using var f = Start();
        var shown = Enumerable.Range(1, 40).Select(i => Fertig(f, "Frage " + i)[1]).ToList();
        Assert.All(shown, d => Assert.Contains(d, Diagnoses));
        // More than one distinct line shows that the choice changes between clicks.
        Assert.True(shown.Distinct().Count() > 1);
    }

    [Fact]
    public void NeuEmptiesBothBoxesAndPutsTheCursorIntoTheInput() {
        using var f = Start();
        Fertig(f, "Mir geht es gut.");
        f.Button1.PerformClick();
        Assert.Equal(new[] { "", "" }, new[] { f.TextBox1.Text, f.Label1.Text });
        Assert.Same(f.TextBox1, f.ActiveControl);
    }

    [Fact]
    public void OeffnenLoadsAnotherFileAndTheScrollbarFollows() {
        File.WriteAllLines("andere.txt", new[] { "Erste Diagnose", "Zweite Diagnose" });
        using var f = Start();
        // The path is queued first because the open dialog is modal and blocks PerformClick until
        // the timer fills in the name and confirms it.
        Ui.Answer(Path.GetFullPath("andere.txt"));
        f.ÖffnenToolStripMenuItem.PerformClick();
        Assert.Equal(new[] { "Erste Diagnose", "Zweite Diagnose" }, Scrolled(f));
    }

    [Fact]
    public void SpeichernWritesTheLogOrSaysItCannot() {
        var path = Path.GetFullPath("log" + Guid.NewGuid() + ".txt");
        using var f = Start();
        var log = Fertig(f, "Ich bin müde.", "Ich bin traurig.");
        // No new file can be created under /proc on Linux, so the first save fails and OK closes
        // the error box. The returned list fills as boxes are answered.
        var messages = Ui.Answer("/proc/log.txt", "OK");
        f.SpeichernToolStripMenuItem.PerformClick();
        Assert.Equal(new[] { "Daten lassen sich nicht speichern!" }, messages);
        Ui.Answer(path);
        f.SpeichernToolStripMenuItem.PerformClick();
        // The file holds inputs and diagnoses alternating, as Fertig returned them.
        Assert.Equal(log, File.ReadAllLines(path));
        File.Delete(path);
    }

    [Fact]
    public void DruckenPrintsTheLogWhenPsychoXExists() {
        File.WriteAllText(PsychoX, "");
        using var f = Start();
        var log = Fertig(f, "Ich bin müde.", "Ich bin traurig.");
        // The preview controller renders each page to an image instead of a printer.
        f.PrintDocument1.PrintController = new PreviewPrintController();
        f.DruckenToolStripMenuItem.PerformClick();
        var page = (Bitmap)((PreviewPrintController)f.PrintDocument1.PrintController).GetPreviewPageInfo().Single().Image;
        using var measure = Graphics.FromImage(new Bitmap(1, 1));
        using var font = new Font("Arial", 10f);
        // Line i stands at y = 50 + 20 * i from x = 50, in hundredths of an inch, a pixel each here.
        for (var i = 1; i <= log.Length + 1; i++) {
            // These are the columns with any dark pixel in line i's 18-pixel band, which is y 70
            // to 87 for the first line.
            var ink = Enumerable.Range(0, page.Width).Where(x => Enumerable.Range(50 + 20 * i, 18).Any(y => page.GetPixel(x, y).GetBrightness() < 0.5)).ToList();
            // Four log lines make i run to 5, and the band at y 150 to 167 must stay blank.
            if (i > log.Length) { Assert.Empty(ink); break; }
            // MeasureString pads past the last glyph, so the rightmost ink, less the 50 margin,
            // may fall up to 15 short of the measured width.
            Assert.InRange(ink.Max() - 50, measure.MeasureString(log[i - 1], font).Width - 15, measure.MeasureString(log[i - 1], font).Width);
        }
    }

    [Fact]
    public void DruckenWithoutPsychoXSaysItCannot() {
        File.Delete(PsychoX);
        using var f = Start();
        var messages = Ui.Answer("OK");
        f.DruckenToolStripMenuItem.PerformClick();
        Assert.Equal(new[] { "Daten lassen sich nicht drucken!" }, messages);
    }

    [Fact]
    public void EndeAsksToSaveUnsavedInput() {
        var path = Path.GetFullPath("ende" + Guid.NewGuid() + ".txt");
        using var f = Start();
        var log = Fertig(f, "Tschüss.");
        // Cancel answers the question and leaves the form open.
        var messages = Ui.Answer("Cancel");
        f.EndeToolStripMenuItem.PerformClick();
        Assert.Equal(new[] { "Alle Eingaben (noch mal) speichern?" }, messages);
        Assert.True(f.Visible);
        // Yes to the question, then the save dialog gets the path, and the form closes.
        Ui.Answer("Yes", path);
        f.EndeToolStripMenuItem.PerformClick();
        Assert.True(f.IsDisposed);
        Assert.Equal(log, File.ReadAllLines(path));
        File.Delete(path);
        using var g = Start();
        Fertig(g, "Tschüss.");
        messages = Ui.Answer("No");
        g.EndeToolStripMenuItem.PerformClick();
        Assert.Equal(new[] { "Alle Eingaben (noch mal) speichern?" }, messages);
        Assert.True(g.IsDisposed);
        File.Delete(PsychoX);
        using var h = Start();
        log = Fertig(h, "Bis morgen.");
        // Yes, then null cancels the save dialog. The question comes a second time, and its Yes
        // leaves the log in PsychoX.txt.
        messages = Ui.Answer("Yes", null, "Yes");
        h.EndeToolStripMenuItem.PerformClick();
        Assert.Equal(new[] { "Alle Eingaben (noch mal) speichern?", "Alle Eingaben (noch mal) speichern?" }, messages);
        Assert.Equal(log, File.ReadAllLines(PsychoX));
    }

    [Fact]
    public void ClosingWithUnsavedInputSavesToPsychoXOnYes() {
        File.Delete(PsychoX);
        var f = Start();
        // No is queued in case closing asks. Either way no PsychoX.txt appears.
        Ui.Answer("No");
        f.Close();
        Assert.False(File.Exists(PsychoX));
        f = Start();
        var log = Fertig(f, "Gute Nacht.");
        var messages = Ui.Answer("Yes");
        f.Close();
        Assert.Equal(new[] { "Alle Eingaben (noch mal) speichern?" }, messages);
        Assert.Equal(log, File.ReadAllLines(PsychoX));
    }
}
