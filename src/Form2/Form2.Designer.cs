using Microsoft.VisualBasic.CompilerServices;
namespace Swift_Select_Tag_Generator;

[DesignerGenerated()]
public partial class Form2 : System.Windows.Forms.Form
{
    // Form overrides dispose to clean up the component list.
    [System.Diagnostics.DebuggerNonUserCode()]
    protected override void Dispose(bool disposing)
    {
        try
        {
            if (disposing && components is not null)
            {
                components.Dispose();
            }
        }
        finally
        {
            base.Dispose(disposing);
        }
    }

    // Required by the Windows Form Designer
    private System.ComponentModel.IContainer components;

    // NOTE: The following procedure is required by the Windows Form Designer
    // It can be modified using the Windows Form Designer.  
    // Do not modify it using the code editor.
    [System.Diagnostics.DebuggerStepThrough()]
    private void InitializeComponent()
    {
        var resources = new System.ComponentModel.ComponentResourceManager(typeof(Form2));
        PictureBox1 = new System.Windows.Forms.PictureBox();
        TextBox1 = new System.Windows.Forms.TextBox();
        Label1 = new System.Windows.Forms.Label();
        Button1 = new System.Windows.Forms.Button();
        Button2 = new System.Windows.Forms.Button();
        ((System.ComponentModel.ISupportInitialize)PictureBox1).BeginInit();
        SuspendLayout();
        // 
        // PictureBox1
        // 
        PictureBox1.Image = (System.Drawing.Image)resources.GetObject("PictureBox1.Image");
        PictureBox1.Location = new System.Drawing.Point(12, 12);
        PictureBox1.Name = "PictureBox1";
        PictureBox1.Size = new System.Drawing.Size(642, 74);
        PictureBox1.TabIndex = 3;
        PictureBox1.TabStop = false;
        // 
        // TextBox1
        // 
        TextBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
        TextBox1.Font = new System.Drawing.Font("Courier New", 12.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
        TextBox1.Location = new System.Drawing.Point(12, 121);
        TextBox1.Multiline = true;
        TextBox1.Name = "TextBox1";
        TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
        TextBox1.Size = new System.Drawing.Size(807, 372);
        TextBox1.TabIndex = 4;
        // 
        // Label1
        // 
        Label1.AutoSize = true;
        Label1.Font = new System.Drawing.Font("Zekton Rg", 16.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
        Label1.Location = new System.Drawing.Point(12, 86);
        Label1.Name = "Label1";
        Label1.Size = new System.Drawing.Size(130, 27);
        Label1.TabIndex = 5;
        Label1.Text = "Your HTML:";
        // 
        // Button1
        // 
        Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        Button1.Location = new System.Drawing.Point(201, 83);
        Button1.Name = "Button1";
        Button1.Size = new System.Drawing.Size(196, 29);
        Button1.TabIndex = 8;
        Button1.Text = "Copy HTML To Clipboard";
        Button1.UseVisualStyleBackColor = true;
        // 
        // Button2
        // 
        Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        Button2.Location = new System.Drawing.Point(403, 83);
        Button2.Name = "Button2";
        Button2.Size = new System.Drawing.Size(137, 29);
        Button2.TabIndex = 9;
        Button2.Text = "Open In Notepad";
        Button2.UseVisualStyleBackColor = true;
        // 
        // Form2
        // 
        AutoScaleDimensions = new System.Drawing.SizeF(6.0f, 13.0f);
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
        BackColor = System.Drawing.Color.White;
        ClientSize = new System.Drawing.Size(831, 505);
        Controls.Add(Button2);
        Controls.Add(Button1);
        Controls.Add(Label1);
        Controls.Add(TextBox1);
        Controls.Add(PictureBox1);
        Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
        Name = "Form2";
        Text = "Swift Select Tag Generator";
        ((System.ComponentModel.ISupportInitialize)PictureBox1).EndInit();
        ResumeLayout(false);
        PerformLayout();
    }

    internal virtual System.Windows.Forms.PictureBox PictureBox1 { get; set; }
    internal virtual System.Windows.Forms.TextBox TextBox1 { get; set; }
    internal virtual System.Windows.Forms.Label Label1 { get; set; }

    private System.Windows.Forms.Button _Button1;

    internal virtual System.Windows.Forms.Button Button1
    {
        get
        {
            return _Button1;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            if (_Button1 is not null)
                _Button1.Click -= Button1_Click;
            _Button1 = value;
            if (_Button1 is not null)
                _Button1.Click += Button1_Click;
        }
    }

    private System.Windows.Forms.Button _Button2;

    internal virtual System.Windows.Forms.Button Button2
    {
        get
        {
            return _Button2;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            if (_Button2 is not null)
                _Button2.Click -= Button2_Click;
            _Button2 = value;
            if (_Button2 is not null)
                _Button2.Click += Button2_Click;
        }
    }
}
