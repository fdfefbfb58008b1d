/*
 * Shows two random whole numbers from 0 to 99 when the prompt label is clicked, then shows the
 * sum, difference, product or quotient for whichever operator button is clicked. The static fields
 * carry the numbers from the label click to the button clicks; before the first label click both
 * are 0.
 */
namespace Mathe1A;

public partial class Form1 {
    private static float Zahl1;
    private static float Zahl2;
    private static float Ergebnis;

    private void Label1_Click(object? sender, System.EventArgs e) {
        // Seeds the generator from the system timer, so each run draws different numbers.
        Microsoft.VisualBasic.VBMath.Randomize();
        // Rnd returns a value below 1 and Int truncates, so 0.537 gives 53.7 and then 53.
        Zahl1 = Microsoft.VisualBasic.Conversion.Int(100F * Microsoft.VisualBasic.VBMath.Rnd());
        Zahl2 = Microsoft.VisualBasic.Conversion.Int(100F * Microsoft.VisualBasic.VBMath.Rnd());
        Label1.Text = "Wähle die Rechenart!";
        Label2.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Zahl1);
        Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Zahl2);
    }

    private void Button1_Click(object? sender, System.EventArgs e) {
        Ergebnis = Zahl1 + Zahl2;
        // The "#0.00" format always shows two decimals, so 53 plus 7 displays as "60.00".
        Label1.Text = "Ergebnis der Addition: " + Microsoft.VisualBasic.Strings.Format(Ergebnis, "#0.00");
    }

    private void Button2_Click(object? sender, System.EventArgs e) {
        Ergebnis = Zahl1 - Zahl2;
        Label1.Text = "Ergebnis der Subtraktion: " + Microsoft.VisualBasic.Strings.Format(Ergebnis, "#0.00");
    }

    private void Button3_Click(object? sender, System.EventArgs e) {
        Ergebnis = Zahl1 * Zahl2;
        Label1.Text = "Ergebnis der Multiplikation: " + Microsoft.VisualBasic.Strings.Format(Ergebnis, "#0.00");
    }

    private void Button4_Click(object? sender, System.EventArgs e) {
        // Float division does not throw on a zero divisor; it yields infinity, or NaN when both
        // numbers are 0.
        Ergebnis = Zahl1 / Zahl2;
        Label1.Text = "Ergebnis der Division: " + Microsoft.VisualBasic.Strings.Format(Ergebnis, "#0.00");
    }
}
