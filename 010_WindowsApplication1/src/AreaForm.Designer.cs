namespace WindowsApplication1
{
    public partial class AreaForm : System.Windows.Forms.Form
    {

        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && this.components != null)
                {
                    this.components.Dispose();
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
            ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            OvalShape1 = new Microsoft.VisualBasic.PowerPacks.OvalShape();
            Label1 = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            Label3 = new System.Windows.Forms.Label();
            DisplayLabel = new System.Windows.Forms.Label();
            RadiusText = new System.Windows.Forms.TextBox();
            RadiusText.TextChanged += new System.EventHandler(RadiusText_TextChanged);
            Button1 = new System.Windows.Forms.Button();
            Button1.Click += new System.EventHandler(Button1_Click);
            SuspendLayout();
            // 
            // ShapeContainer1
            // 
            ShapeContainer1.Location = new System.Drawing.Point(0, 0);
            ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
            ShapeContainer1.Name = "ShapeContainer1";
            ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] { OvalShape1 });
            ShapeContainer1.Size = new System.Drawing.Size(506, 305);
            ShapeContainer1.TabIndex = 0;
            ShapeContainer1.TabStop = false;
            // 
            // OvalShape1
            // 
            OvalShape1.BackColor = System.Drawing.Color.Blue;
            OvalShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque;
            OvalShape1.BorderColor = System.Drawing.SystemColors.Control;
            OvalShape1.FillColor = System.Drawing.SystemColors.Control;
            OvalShape1.Location = new System.Drawing.Point(26, 88);
            OvalShape1.Name = "OvalShape1";
            OvalShape1.Size = new System.Drawing.Size(145, 137);
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Font = new System.Drawing.Font("Calibri", 36F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Label1.Location = new System.Drawing.Point(29, 9);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(451, 59);
            Label1.TabIndex = 1;
            Label1.Text = "Circle area calculation";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new System.Drawing.Font("Calibri", 21.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Label2.Location = new System.Drawing.Point(190, 107);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(93, 36);
            Label2.TabIndex = 2;
            Label2.Text = "Radius";
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Font = new System.Drawing.Font("Calibri", 21.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Label3.Location = new System.Drawing.Point(190, 174);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(70, 36);
            Label3.TabIndex = 3;
            Label3.Text = "Area";
            // 
            // DisplayLabel
            // 
            DisplayLabel.AutoSize = true;
            DisplayLabel.Font = new System.Drawing.Font("Calibri", 21.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            DisplayLabel.Location = new System.Drawing.Point(318, 174);
            DisplayLabel.Name = "DisplayLabel";
            DisplayLabel.Size = new System.Drawing.Size(0, 36);
            DisplayLabel.TabIndex = 4;
            // 
            // RadiusText
            // 
            RadiusText.Font = new System.Drawing.Font("Calibri", 21.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            RadiusText.Location = new System.Drawing.Point(324, 107);
            RadiusText.Name = "RadiusText";
            RadiusText.Size = new System.Drawing.Size(94, 43);
            RadiusText.TabIndex = 5;
            // 
            // Button1
            // 
            Button1.Font = new System.Drawing.Font("Calibri", 21.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Button1.Location = new System.Drawing.Point(324, 235);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(94, 47);
            Button1.TabIndex = 6;
            Button1.Text = "E&xit";
            Button1.UseVisualStyleBackColor = true;
            // 
            // AreaForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.FromArgb((int)(((byte)192)), (int)(((byte)255)), (int)(((byte)255)));
            this.ClientSize = new System.Drawing.Size(506, 305);
            this.Controls.Add(Button1);
            this.Controls.Add(RadiusText);
            this.Controls.Add(DisplayLabel);
            this.Controls.Add(Label3);
            this.Controls.Add(Label2);
            this.Controls.Add(Label1);
            this.Controls.Add(ShapeContainer1);
            this.Name = "AreaForm";
            this.Text = "Area";
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer1 { get; set; }
        internal virtual Microsoft.VisualBasic.PowerPacks.OvalShape OvalShape1 { get; set; }
        internal virtual System.Windows.Forms.Label Label1 { get; set; }
        internal virtual System.Windows.Forms.Label Label2 { get; set; }
        internal virtual System.Windows.Forms.Label Label3 { get; set; }
        internal virtual System.Windows.Forms.Label DisplayLabel { get; set; }
        internal virtual System.Windows.Forms.TextBox RadiusText { get; set; }
        internal virtual System.Windows.Forms.Button Button1 { get; set; }
    }
}
