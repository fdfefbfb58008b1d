/*
 * A small Windows Forms program in which the user types a statement and the Fertig button answers
 * with a randomly drawn line from the Diagnose collection, while the scroll bar lets the user pick
 * any answer by its index instead. Answer lines come from Diagnose.txt under the fixed Pfad folder
 * at startup, or from a file chosen through Öffnen. Each statement and its answer are appended as
 * a pair to Psycho, which can be saved to a text file or printed through PrintDocument1. The
 * static flag Sicher records whether Psycho has been saved since its last change, and both the
 * Ende menu and the FormClosed handler check it before offering to save.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace Klemp9
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
	public class Form1 : Form
	{
		private IContainer components;

		/// <summary>
		/// Each control field is reached through the property of the same name without the
		/// underscore, and setters for controls with handlers move the event wiring to the new
		/// control.
		/// </summary>
		[AccessedThroughProperty("GroupBox1")]
		private GroupBox _GroupBox1;

		[AccessedThroughProperty("GroupBox2")]
		private GroupBox _GroupBox2;

		[AccessedThroughProperty("GroupBox3")]
		private GroupBox _GroupBox3;

		[AccessedThroughProperty("Button1")]
		private Button _Button1;

		[AccessedThroughProperty("Button2")]
		private Button _Button2;

		[AccessedThroughProperty("TextBox1")]
		private TextBox _TextBox1;

		[AccessedThroughProperty("Label1")]
		private Label _Label1;

		[AccessedThroughProperty("HScrollBar1")]
		private HScrollBar _HScrollBar1;

		[AccessedThroughProperty("MenuStrip1")]
		private MenuStrip _MenuStrip1;

		[AccessedThroughProperty("DateiToolStripMenuItem")]
		private ToolStripMenuItem _DateiToolStripMenuItem;

		[AccessedThroughProperty("ÖffnenToolStripMenuItem")]
		private ToolStripMenuItem _ÖffnenToolStripMenuItem;

		[AccessedThroughProperty("DruckenToolStripMenuItem")]
		private ToolStripMenuItem _DruckenToolStripMenuItem;

		[AccessedThroughProperty("EndeToolStripMenuItem")]
		private ToolStripMenuItem _EndeToolStripMenuItem;

		[AccessedThroughProperty("SpeichernToolStripMenuItem")]
		private ToolStripMenuItem _SpeichernToolStripMenuItem;

		[AccessedThroughProperty("OpenFileDialog1")]
		private OpenFileDialog _OpenFileDialog1;

		[AccessedThroughProperty("SaveFileDialog1")]
		private SaveFileDialog _SaveFileDialog1;

		[AccessedThroughProperty("PrintDocument1")]
		private PrintDocument _PrintDocument1;

		/// <summary>
		/// The trailing backslash is kept because file names are joined to this prefix by plain
		/// concatenation, giving paths for Diagnose.txt and PsychoX.txt.
		/// </summary>
		private const string Pfad = "c:\\Basic\\Test\\";

		/// <summary>
		/// 1-based index into Diagnose of the answer most recently drawn in Button2_Click.
		/// </summary>
		private static int Nr;

		/// <summary>
		/// False means Psycho holds entries not yet saved. A successful SaveText sets it true, as
		/// does choosing No in the Ende dialog. It is set false again at load and after each Fertig
		/// click.
		/// </summary>
		private static bool Sicher;

		internal virtual GroupBox GroupBox1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._GroupBox1;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._GroupBox1 = value;
			}
		}
		internal virtual GroupBox GroupBox2
		{
			[DebuggerNonUserCode]
			get
			{
				return this._GroupBox2;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._GroupBox2 = value;
			}
		}
		internal virtual GroupBox GroupBox3
		{
			[DebuggerNonUserCode]
			get
			{
				return this._GroupBox3;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._GroupBox3 = value;
			}
		}
		internal virtual Button Button1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button1;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// A new delegate to the same method compares equal to the one attached earlier, so
				// -= detaches it from the old button before the new button receives it. A null
				// value leaves the handler unattached, and Synchronized locks the form instance
				// while the control is swapped.
				EventHandler value2 = new EventHandler(this.Button1_Click);
				if (this._Button1 != null)
				{
					this._Button1.Click -= value2;
				}
				this._Button1 = value;
				if (this._Button1 != null)
				{
					this._Button1.Click += value2;
				}
			}
		}
		internal virtual Button Button2
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button2;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.Button2_Click);
				if (this._Button2 != null)
				{
					this._Button2.Click -= value2;
				}
				this._Button2 = value;
				if (this._Button2 != null)
				{
					this._Button2.Click += value2;
				}
			}
		}
		internal virtual TextBox TextBox1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._TextBox1;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._TextBox1 = value;
			}
		}
		internal virtual Label Label1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label1;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label1 = value;
			}
		}
		internal virtual HScrollBar HScrollBar1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._HScrollBar1;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// Same detach-then-attach wiring as the buttons, here for the Scroll event.
				ScrollEventHandler value2 = new ScrollEventHandler(this.HScrollBar1_Scroll);
				if (this._HScrollBar1 != null)
				{
					this._HScrollBar1.Scroll -= value2;
				}
				this._HScrollBar1 = value;
				if (this._HScrollBar1 != null)
				{
					this._HScrollBar1.Scroll += value2;
				}
			}
		}
		internal virtual MenuStrip MenuStrip1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._MenuStrip1;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._MenuStrip1 = value;
			}
		}
		internal virtual ToolStripMenuItem DateiToolStripMenuItem
		{
			[DebuggerNonUserCode]
			get
			{
				return this._DateiToolStripMenuItem;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._DateiToolStripMenuItem = value;
			}
		}
		internal virtual ToolStripMenuItem ÖffnenToolStripMenuItem
		{
			[DebuggerNonUserCode]
			get
			{
				return this._ÖffnenToolStripMenuItem;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.ÖffnenToolStripMenuItem_Click);
				if (this._ÖffnenToolStripMenuItem != null)
				{
					this._ÖffnenToolStripMenuItem.Click -= value2;
				}
				this._ÖffnenToolStripMenuItem = value;
				if (this._ÖffnenToolStripMenuItem != null)
				{
					this._ÖffnenToolStripMenuItem.Click += value2;
				}
			}
		}
		internal virtual ToolStripMenuItem DruckenToolStripMenuItem
		{
			[DebuggerNonUserCode]
			get
			{
				return this._DruckenToolStripMenuItem;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.DruckenToolStripMenuItem_Click);
				if (this._DruckenToolStripMenuItem != null)
				{
					this._DruckenToolStripMenuItem.Click -= value2;
				}
				this._DruckenToolStripMenuItem = value;
				if (this._DruckenToolStripMenuItem != null)
				{
					this._DruckenToolStripMenuItem.Click += value2;
				}
			}
		}
		internal virtual ToolStripMenuItem EndeToolStripMenuItem
		{
			[DebuggerNonUserCode]
			get
			{
				return this._EndeToolStripMenuItem;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.EndeToolStripMenuItem_Click);
				if (this._EndeToolStripMenuItem != null)
				{
					this._EndeToolStripMenuItem.Click -= value2;
				}
				this._EndeToolStripMenuItem = value;
				if (this._EndeToolStripMenuItem != null)
				{
					this._EndeToolStripMenuItem.Click += value2;
				}
			}
		}
		internal virtual ToolStripMenuItem SpeichernToolStripMenuItem
		{
			[DebuggerNonUserCode]
			get
			{
				return this._SpeichernToolStripMenuItem;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value2 = new EventHandler(this.SpeichernToolStripMenuItem_Click);
				if (this._SpeichernToolStripMenuItem != null)
				{
					this._SpeichernToolStripMenuItem.Click -= value2;
				}
				this._SpeichernToolStripMenuItem = value;
				if (this._SpeichernToolStripMenuItem != null)
				{
					this._SpeichernToolStripMenuItem.Click += value2;
				}
			}
		}
		internal virtual OpenFileDialog OpenFileDialog1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._OpenFileDialog1;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._OpenFileDialog1 = value;
			}
		}
		internal virtual SaveFileDialog SaveFileDialog1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._SaveFileDialog1;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._SaveFileDialog1 = value;
			}
		}
		internal virtual PrintDocument PrintDocument1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._PrintDocument1;
			}
			[DebuggerNonUserCode]
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// Same wiring for PrintPage, so printing through PrintDocument1 always draws with
				// PrintDocument1_PrintPage.
				PrintPageEventHandler value2 = new PrintPageEventHandler(this.PrintDocument1_PrintPage);
				if (this._PrintDocument1 != null)
				{
					this._PrintDocument1.PrintPage -= value2;
				}
				this._PrintDocument1 = value;
				if (this._PrintDocument1 != null)
				{
					this._PrintDocument1.PrintPage += value2;
				}
			}
		}
		/// <summary>
		/// As a Visual Basic Collection, its indices run from 1 to Count, and it holds one answer
		/// per line of the loaded file. Being static, it is shared by every Form1 instance.
		/// </summary>
		private static Collection Diagnose = new Collection();
		/// <summary>
		/// Each Fertig click adds two entries: the user text, then the answer. Odd indices
		/// therefore hold statements and even indices hold answers. Nothing in this class clears
		/// it.
		/// </summary>
		private static Collection Psycho = new Collection();
		[DebuggerNonUserCode]
		protected override void Dispose(bool disposing)
		{
			if (disposing && this.components != null)
			{
				this.components.Dispose();
			}
			base.Dispose(disposing);
		}
		/// <summary>
		/// The scroll bar range set here is replaced in Form1_Load, where Minimum becomes 1 and
		/// Maximum becomes the number of loaded answers.
		/// </summary>
		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.GroupBox1 = new GroupBox();
			this.TextBox1 = new TextBox();
			this.GroupBox2 = new GroupBox();
			this.Label1 = new Label();
			this.GroupBox3 = new GroupBox();
			this.HScrollBar1 = new HScrollBar();
			this.Button1 = new Button();
			this.Button2 = new Button();
			this.MenuStrip1 = new MenuStrip();
			this.DateiToolStripMenuItem = new ToolStripMenuItem();
			this.ÖffnenToolStripMenuItem = new ToolStripMenuItem();
			this.SpeichernToolStripMenuItem = new ToolStripMenuItem();
			this.DruckenToolStripMenuItem = new ToolStripMenuItem();
			this.EndeToolStripMenuItem = new ToolStripMenuItem();
			this.OpenFileDialog1 = new OpenFileDialog();
			this.SaveFileDialog1 = new SaveFileDialog();
			this.PrintDocument1 = new PrintDocument();
			this.GroupBox1.SuspendLayout();
			this.GroupBox2.SuspendLayout();
			this.GroupBox3.SuspendLayout();
			this.MenuStrip1.SuspendLayout();
			base.SuspendLayout();
			this.GroupBox1.Controls.Add(this.TextBox1);
			this.GroupBox1.Font = new Font("Arial", 12f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.GroupBox1.Location = new Point(20, 41);
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Size = new Size(450, 75);
			this.GroupBox1.TabIndex = 0;
			this.GroupBox1.TabStop = false;
			this.GroupBox1.Text = "Das sag ich dir";
			this.TextBox1.Location = new Point(15, 30);
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.Size = new Size(420, 30);
			this.TextBox1.TabIndex = 0;
			this.GroupBox2.Controls.Add(this.Label1);
			this.GroupBox2.Font = new Font("Arial", 12f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.GroupBox2.Location = new Point(20, 131);
			this.GroupBox2.Name = "GroupBox2";
			this.GroupBox2.Size = new Size(450, 75);
			this.GroupBox2.TabIndex = 1;
			this.GroupBox2.TabStop = false;
			this.GroupBox2.Text = "Das sagst du mir";
			this.Label1.BorderStyle = BorderStyle.Fixed3D;
			this.Label1.Location = new Point(15, 30);
			this.Label1.Name = "Label1";
			this.Label1.Size = new Size(420, 30);
			this.Label1.TabIndex = 0;
			this.Label1.TextAlign = ContentAlignment.MiddleCenter;
			this.GroupBox3.Controls.Add(this.HScrollBar1);
			this.GroupBox3.Font = new Font("Arial", 12f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.GroupBox3.Location = new Point(20, 221);
			this.GroupBox3.Name = "GroupBox3";
			this.GroupBox3.Size = new Size(450, 75);
			this.GroupBox3.TabIndex = 2;
			this.GroupBox3.TabStop = false;
			this.GroupBox3.Text = "Diagnose-Manipulator";
			this.HScrollBar1.LargeChange = 1;
			this.HScrollBar1.Location = new Point(15, 30);
			this.HScrollBar1.Maximum = 9;
			this.HScrollBar1.Name = "HScrollBar1";
			this.HScrollBar1.Size = new Size(420, 30);
			this.HScrollBar1.TabIndex = 0;
			this.Button1.Font = new Font("Arial", 12f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.Button1.Location = new Point(80, 316);
			this.Button1.Name = "Button1";
			this.Button1.Size = new Size(140, 50);
			this.Button1.TabIndex = 3;
			this.Button1.Text = "Neu";
			this.Button1.UseVisualStyleBackColor = true;
			this.Button2.Font = new Font("Arial", 12f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.Button2.Location = new Point(260, 316);
			this.Button2.Name = "Button2";
			this.Button2.Size = new Size(140, 50);
			this.Button2.TabIndex = 4;
			this.Button2.Text = "Fertig";
			this.Button2.UseVisualStyleBackColor = true;
			this.MenuStrip1.Items.AddRange(new ToolStripItem[]
			{
				this.DateiToolStripMenuItem
			});
			this.MenuStrip1.Location = new Point(0, 0);
			this.MenuStrip1.Name = "MenuStrip1";
			this.MenuStrip1.Size = new Size(492, 26);
			this.MenuStrip1.TabIndex = 5;
			this.MenuStrip1.Text = "MenuStrip1";
			this.DateiToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[]
			{
				this.ÖffnenToolStripMenuItem,
				this.SpeichernToolStripMenuItem,
				this.DruckenToolStripMenuItem,
				this.EndeToolStripMenuItem
			});
			this.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem";
			this.DateiToolStripMenuItem.Size = new Size(53, 22);
			this.DateiToolStripMenuItem.Text = "Datei";
			this.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem";
			this.ÖffnenToolStripMenuItem.Size = new Size(153, 22);
			this.ÖffnenToolStripMenuItem.Text = "Öffnen";
			this.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem";
			this.SpeichernToolStripMenuItem.Size = new Size(153, 22);
			this.SpeichernToolStripMenuItem.Text = "Speichern";
			this.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem";
			this.DruckenToolStripMenuItem.Size = new Size(153, 22);
			this.DruckenToolStripMenuItem.Text = "Drucken";
			this.EndeToolStripMenuItem.Name = "EndeToolStripMenuItem";
			this.EndeToolStripMenuItem.Size = new Size(153, 22);
			this.EndeToolStripMenuItem.Text = "Ende";
			this.OpenFileDialog1.FileName = "OpenFileDialog1";
			this.OpenFileDialog1.Filter = "Textdateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*";
			this.SaveFileDialog1.Filter = "Textdateien (*.txt)|*.txt";
			base.AutoScaleDimensions = new SizeF(8f, 16f);
			this.AutoScaleMode = AutoScaleMode.Font;
			base.ClientSize = new Size(492, 387);
			base.Controls.Add(this.Button2);
			base.Controls.Add(this.Button1);
			base.Controls.Add(this.GroupBox3);
			base.Controls.Add(this.GroupBox2);
			base.Controls.Add(this.GroupBox1);
			base.Controls.Add(this.MenuStrip1);
			this.MainMenuStrip = this.MenuStrip1;
			base.Name = "Form1";
			this.Text = "Seelenklempner II";
			this.GroupBox1.ResumeLayout(false);
			this.GroupBox1.PerformLayout();
			this.GroupBox2.ResumeLayout(false);
			this.GroupBox3.ResumeLayout(false);
			this.MenuStrip1.ResumeLayout(false);
			this.MenuStrip1.PerformLayout();
			base.ResumeLayout(false);
			base.PerformLayout();
		}
		public void LoadText(string Dateiname)
		{
			try
			{
				// Clearing first makes a newly opened file replace the current answers rather than
				// extend them.
				Form1.Diagnose.Clear();
				using (StreamReader streamReader = new StreamReader(Dateiname))
				{
					string text;
					while ((text = streamReader.ReadLine()) != null)
					{
						Form1.Diagnose.Add(text, null, null, null);
					}
					streamReader.Close();
				}
			}
			catch
			{
				// Any failure to open or read appends three fixed answers and changes the window
				// title, so the scroll bar and the random draw still have entries to index.
				Form1.Diagnose.Add("Keine Sprechstunde", null, null, null);
				Form1.Diagnose.Add("Praxis geschlossen", null, null, null);
				Form1.Diagnose.Add("Hilf dir selbst!", null, null, null);
				this.Text = "Seelenlosklempner II";
			}
		}
		public void SaveText(string Dateiname)
		{
			try
			{
				using (StreamWriter streamWriter = new StreamWriter(Dateiname))
				{
					// Entries are written one per line in collection order, so a saved file
					// alternates statement and answer.
					for (int i = 1; i <= Form1.Psycho.Count; i++)
					{
						streamWriter.WriteLine(Form1.Psycho[i]);
					}
					streamWriter.Close();
				}
				// Reached only after every entry was written without an exception.
				Form1.Sicher = true;
			}
			catch
			{
				Interaction.MsgBox("Daten lassen sich nicht speichern!", MsgBoxStyle.OkOnly, null);
				Form1.Sicher = false;
			}
		}
		public void PrintText(string Dateiname)
		{
			try
			{
				// If the file cannot be opened, the constructor throws, the catch shows the
				// message, and nothing is printed. Otherwise the page content comes from Psycho
				// through PrintDocument1_PrintPage, not from this file.
				using (StreamReader streamReader = new StreamReader(Dateiname))
				{
					this.PrintDocument1.Print();
					streamReader.Close();
				}
			}
			catch
			{
				Interaction.MsgBox("Daten lassen sich nicht drucken!", MsgBoxStyle.OkOnly, null);
			}
		}
		private void PrintDocument1_PrintPage(object sender, PrintPageEventArgs e)
		{
			Font font = new Font("Arial", 10f, FontStyle.Regular);
			for (int i = 1; i <= Form1.Psycho.Count; i++)
			{
				// Entry i is drawn at y = 50 + 20*i, so the first entry sits at 70 and the third
				// at 110. HasMorePages is never set, so the document ends after this one page.
				e.Graphics.DrawString(Conversions.ToString(Form1.Psycho[i]), font, Brushes.Black, 50f, 50 + 20 * i);
			}
			font.Dispose();
		}
		private void Form1_Load(object sender, EventArgs e)
		{
			// Seeds Rnd from the system timer so the random draws differ between runs.
			VBMath.Randomize();
			this.LoadText(Form1.Pfad + "Diagnose.txt");
			// With LargeChange 1, the highest value reachable by scrolling equals Maximum, and
			// Minimum 1 matches the 1-based collection. For example, 7 answers give Value 1 to 7.
			this.HScrollBar1.LargeChange = 1;
			this.HScrollBar1.Minimum = 1;
			this.HScrollBar1.Maximum = Form1.Diagnose.Count;
			// Starting unsaved means closing the form asks about saving even before any entry was
			// added.
			Form1.Sicher = false;
		}
		private void Form1_FormClosed(object sender, FormClosedEventArgs e)
		{
			// This runs after the form is already closing, so only Yes or No is offered. Yes saves
			// straight to PsychoX.txt under Pfad without a file dialog.
			if (!Form1.Sicher)
			{
				DialogResult antwort = MessageBox.Show("Alle Eingaben (noch mal) speichern?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question);
				if (antwort == DialogResult.Yes)
				{
					this.SaveText(Form1.Pfad + "PsychoX.txt");
				}
			}
		}
		private void Button1_Click(object sender, EventArgs e)
		{
			this.Label1.Text = "";
			this.TextBox1.Text = "";
			this.TextBox1.Focus();
		}
		private void Button2_Click(object sender, EventArgs e)
		{
			// The draw gives a number from 1 to Count. For example, with Count 5 and Rnd() 0.73:
			// 5*0.73 = 3.65, Int gives 3, adding 1 gives 4, so Diagnose[4] is shown.
			Form1.Nr = (int)Math.Round(Conversion.Int(Form1.Diagnose.Count * VBMath.Rnd()) + 1f);
			this.Label1.Text = Conversions.ToString(Form1.Diagnose[Form1.Nr]);
			// Statement first, then answer, keeping the pairing that saving and printing rely on.
			Form1.Psycho.Add(this.TextBox1.Text, null, null, null);
			Form1.Psycho.Add(this.Label1.Text, null, null, null);
			Form1.Sicher = false;
		}
		private void HScrollBar1_Scroll(object sender, ScrollEventArgs e)
		{
			// The scroll value maps directly to a Diagnose index because the range was set to
			// 1..Count.
			this.Label1.Text = Conversions.ToString(Form1.Diagnose[this.HScrollBar1.Value]);
		}
		private void ÖffnenToolStripMenuItem_Click(object sender, EventArgs e)
		{
			if (this.OpenFileDialog1.ShowDialog() != DialogResult.OK)
			{
				return;
			}
			this.LoadText(this.OpenFileDialog1.FileName);
			// Minimum stays at 1 from Form1_Load, so only the upper end of the range needs
			// updating for the new count.
			this.HScrollBar1.Maximum = Form1.Diagnose.Count;
		}
		private void SpeichernToolStripMenuItem_Click(object sender, EventArgs e)
		{
			if (this.SaveFileDialog1.ShowDialog() != DialogResult.OK)
			{
				return;
			}
			this.SaveText(this.SaveFileDialog1.FileName);
		}
		private void DruckenToolStripMenuItem_Click(object sender, EventArgs e)
		{
			this.PrintText(Form1.Pfad + "PsychoX.txt");
		}
		private void EndeToolStripMenuItem_Click(object sender, EventArgs e)
		{
			// Yes saves only if the save dialog is confirmed. If that dialog is cancelled or the
			// save fails, Sicher stays false, and FormClosed asks again and saves to the fixed
			// path. No sets Sicher so FormClosed does not ask a second time. Cancel returns
			// without closing.
			if (!Form1.Sicher)
			{
				DialogResult antwort = MessageBox.Show("Alle Eingaben (noch mal) speichern?", "", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question);
				if (antwort == DialogResult.Yes && this.SaveFileDialog1.ShowDialog() == DialogResult.OK)
				{
					this.SaveText(this.SaveFileDialog1.FileName);
				}
				if (antwort == DialogResult.Cancel)
				{
					return;
				}
				if (antwort == DialogResult.No)
				{
					Form1.Sicher = true;
				}
			}
			base.Close();
		}
		[DebuggerNonUserCode]
		public Form1()
		{
			// Load fires when the form is first shown, after InitializeComponent has built the
			// controls it configures.
			this.FormClosed += new FormClosedEventHandler(this.Form1_FormClosed);
			base.Load += new EventHandler(this.Form1_Load);
			this.InitializeComponent();
		}
		/// <summary>
		/// Windows Forms and its common dialogs require a single-threaded apartment on the UI
		/// thread.
		/// </summary>
		[STAThread]
		public static void Main()
		{
			Application.Run(new Form1());
		}
	}
}
