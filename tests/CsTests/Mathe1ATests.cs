/*
 * Checks Mathe1A's form through its default instance. A click on Label1 draws two numbers into
 * Label2 and Label3, and each of the four buttons writes its operation's result on them into
 * Label1. Expected texts are computed in float and formatted with two decimals in German culture,
 * with a decimal comma.
 */
using System.Globalization;
using Xunit;

public class Mathe1ATests {
    static readonly CultureInfo De = CultureInfo.GetCultureInfo("de-DE");

    [Fact]
    public void DrawPutsTwoWholeNumbersBelow100() {
        using var f = Ui.Shown(Mathe1A.My.MyProject.Forms.Form1);
        Assert.Equal("Rechenarten", f.Text);
        Ui.Click(f.Label1);
        Assert.Equal("Wähle die Rechenart!", f.Label1.Text);
        foreach (var label in new[] { f.Label2, f.Label3 })
            Assert.InRange(int.Parse(label.Text), 0, 99);
    }

    [Fact]
    public void EachOperatorShowsItsResultWithTwoDecimals() {
        using var f = Ui.Shown(Mathe1A.My.MyProject.Forms.Form1);
        Ui.Click(f.Label1);
        // The operands are read back from the labels, so any draw can be checked. With 7 and 3,
        // division shows 2,33.
        float a = float.Parse(f.Label2.Text), b = float.Parse(f.Label3.Text);
        void Check(System.Windows.Forms.Button button, string name, float result) {
            button.PerformClick();
            Assert.Equal("Ergebnis der " + name + ": " + result.ToString("0.00", De), f.Label1.Text);
        }
        Check(f.Button1, "Addition", a + b);
        Check(f.Button2, "Subtraktion", a - b);
        Check(f.Button3, "Multiplikation", a * b);
        Check(f.Button4, "Division", a / b);
    }

    [Fact]
    public void DivisionByZeroShowsNaNAndThrowsNothing() {
        using var f = Ui.Shown(Mathe1A.My.MyProject.Forms.Form1);
        var fields = typeof(Mathe1A.Form1).GetFields(System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Static);
        // Zeroing every non-public static float sets both operands to 0 without a draw. In float
        // arithmetic, 0f / 0f gives NaN rather than an exception.
        foreach (var field in fields) field.SetValue(null, 0f);
        f.Button4.PerformClick();
        Assert.StartsWith("Ergebnis der Division: ", f.Label1.Text);
        // 23 is the length of "Ergebnis der Division: ", so the remainder is only the number.
        Assert.Equal(float.NaN.ToString(De), f.Label1.Text.Substring(23));
    }
}
