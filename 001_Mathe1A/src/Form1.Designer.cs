namespace Mathe1A;

[Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
public partial class Form1 : System.Windows.Forms.Form {
    /// <summary>
    /// Stays null unless the designer adds components, and Dispose checks for that.
    /// </summary>
    private System.ComponentModel.IContainer components = null!;

    [System.Diagnostics.DebuggerNonUserCode]
    public Form1() {
        InitializeComponent();
    }

    [System.Diagnostics.DebuggerNonUserCode]
    protected override void Dispose(bool disposing) {
        // Components are released only on an explicit dispose, not from the finalizer path.
        if (disposing && components != null)
            components.Dispose();
        base.Dispose(disposing);
    }

    /// <summary>
    /// The properties are assigned here, so each setter wires its Click handler as the control is
    /// created.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough]
    private void InitializeComponent() {
        Label1 = new System.Windows.Forms.Label();
        Label2 = new System.Windows.Forms.Label();
        Label3 = new System.Windows.Forms.Label();
        Button1 = new System.Windows.Forms.Button();
        Button2 = new System.Windows.Forms.Button();
        Button3 = new System.Windows.Forms.Button();
        Button4 = new System.Windows.Forms.Button();
        SuspendLayout();
        //
        // Label1
        //
        Label1.Font = new System.Drawing.Font("Arial", 14F);
        Label1.Location = new System.Drawing.Point(30, 30);
        Label1.Name = "Label1";
        Label1.Size = new System.Drawing.Size(440, 40);
        Label1.TabIndex = 0;
        Label1.Text = "Klick dir zwei Zahlen!";
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
        //
        // Label2
        //
        Label2.Font = new System.Drawing.Font("Arial", 36F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        Label2.Location = new System.Drawing.Point(35, 90);
        Label2.Name = "Label2";
        Label2.Size = new System.Drawing.Size(150, 90);
        Label2.TabIndex = 1;
        //
        // Label3
        //
        Label3.Font = new System.Drawing.Font("Arial", 36F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        Label3.Location = new System.Drawing.Point(305, 90);
        Label3.Name = "Label3";
        Label3.Size = new System.Drawing.Size(150, 90);
        Label3.TabIndex = 2;
        //
        // Button1
        //
        Button1.Font = new System.Drawing.Font("Arial", 36F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        Button1.Location = new System.Drawing.Point(50, 205);
        Button1.Name = "Button1";
        Button1.Size = new System.Drawing.Size(80, 80);
        Button1.TabIndex = 3;
        Button1.Text = "+";
        Button1.UseVisualStyleBackColor = true;
        //
        // Button2
        //
        Button2.Font = new System.Drawing.Font("Arial", 36F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        Button2.Location = new System.Drawing.Point(150, 205);
        Button2.Name = "Button2";
        Button2.Size = new System.Drawing.Size(80, 80);
        Button2.TabIndex = 4;
        Button2.Text = "-";
        Button2.UseVisualStyleBackColor = true;
        //
        // Button3
        //
        Button3.Font = new System.Drawing.Font("Arial", 36F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        Button3.Location = new System.Drawing.Point(250, 205);
        Button3.Name = "Button3";
        Button3.Size = new System.Drawing.Size(80, 80);
        Button3.TabIndex = 5;
        Button3.Text = "*";
        Button3.UseVisualStyleBackColor = true;
        //
        // Button4
        //
        Button4.Font = new System.Drawing.Font("Arial", 36F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        Button4.Location = new System.Drawing.Point(350, 205);
        Button4.Name = "Button4";
        Button4.Size = new System.Drawing.Size(80, 80);
        Button4.TabIndex = 6;
        Button4.Text = "/";
        Button4.UseVisualStyleBackColor = true;
        //
        // Form1
        //
        AutoScaleDimensions = new System.Drawing.SizeF(8F, 16F);
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
        ClientSize = new System.Drawing.Size(492, 317);
        Controls.Add(Button4);
        Controls.Add(Button3);
        Controls.Add(Button2);
        Controls.Add(Button1);
        Controls.Add(Label3);
        Controls.Add(Label2);
        Controls.Add(Label1);
        Name = "Form1";
        Text = "Rechenarten";
        ResumeLayout(false);
    }

    private System.Windows.Forms.Label _Label1;
    internal virtual System.Windows.Forms.Label Label1 {
        [System.Diagnostics.DebuggerNonUserCode]
        get => _Label1;

        [System.Diagnostics.DebuggerNonUserCode, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set {
            // A new delegate to the same method equals the one added earlier, so the -= below
            // removes the earlier subscription.
            var h = new System.EventHandler(Label1_Click);
            // Unhooks the old label before replacing it, so a swapped-out control no longer raises
            // Label1_Click.
            if (_Label1 != null) {
                _Label1.Click -= h;
            }
            // Assigning null only detaches the handler and subscribes nothing.
            _Label1 = value;
            if (_Label1 != null) {
                _Label1.Click += h;
            }
        }
    }

    /// <summary>
    /// Label2 and Label3 only display the drawn numbers, so their setters wire no event.
    /// </summary>
    private System.Windows.Forms.Label _Label2;
    internal virtual System.Windows.Forms.Label Label2 {
        [System.Diagnostics.DebuggerNonUserCode]
        get => _Label2;

        [System.Diagnostics.DebuggerNonUserCode, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set => _Label2 = value;
    }

    private System.Windows.Forms.Label _Label3;
    internal virtual System.Windows.Forms.Label Label3 {
        [System.Diagnostics.DebuggerNonUserCode]
        get => _Label3;

        [System.Diagnostics.DebuggerNonUserCode, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set => _Label3 = value;
    }

    /// <summary>
    /// The four button setters follow the same unhook, assign, hook order as Label1; skipping the
    /// unhook would leave a replaced button still firing its handler.
    /// </summary>
    private System.Windows.Forms.Button _Button1;
    internal virtual System.Windows.Forms.Button Button1 {
        [System.Diagnostics.DebuggerNonUserCode]
        get => _Button1;

        // Synchronized locks the whole form instance during each assignment.
        [System.Diagnostics.DebuggerNonUserCode, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set {
            var h = new System.EventHandler(Button1_Click);
            if (_Button1 != null) {
                _Button1.Click -= h;
            }
            _Button1 = value;
            if (_Button1 != null) {
                _Button1.Click += h;
            }
        }
    }

    private System.Windows.Forms.Button _Button2;
    internal virtual System.Windows.Forms.Button Button2 {
        [System.Diagnostics.DebuggerNonUserCode]
        get => _Button2;

        [System.Diagnostics.DebuggerNonUserCode, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set {
            var h = new System.EventHandler(Button2_Click);
            if (_Button2 != null) {
                _Button2.Click -= h;
            }
            _Button2 = value;
            if (_Button2 != null) {
                _Button2.Click += h;
            }
        }
    }

    private System.Windows.Forms.Button _Button3;
    internal virtual System.Windows.Forms.Button Button3 {
        [System.Diagnostics.DebuggerNonUserCode]
        get => _Button3;

        [System.Diagnostics.DebuggerNonUserCode, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set {
            var h = new System.EventHandler(Button3_Click);
            if (_Button3 != null) {
                _Button3.Click -= h;
            }
            _Button3 = value;
            if (_Button3 != null) {
                _Button3.Click += h;
            }
        }
    }

    private System.Windows.Forms.Button _Button4;
    internal virtual System.Windows.Forms.Button Button4 {
        [System.Diagnostics.DebuggerNonUserCode]
        get => _Button4;

        [System.Diagnostics.DebuggerNonUserCode, System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set {
            var h = new System.EventHandler(Button4_Click);
            if (_Button4 != null) {
                _Button4.Click -= h;
            }
            _Button4 = value;
            if (_Button4 != null) {
                _Button4.Click += h;
            }
        }
    }
}
