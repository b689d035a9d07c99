namespace zahlen_raten
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class Form1 : global::System.Windows.Forms.Form
    {
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdEnde")]
        private global::System.Windows.Forms.Button _CmdEnde;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("GroupBox1")]
        private global::System.Windows.Forms.GroupBox _GroupBox1;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ0")]
        private global::System.Windows.Forms.Button _CmdZ0;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ1")]
        private global::System.Windows.Forms.Button _CmdZ1;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ2")]
        private global::System.Windows.Forms.Button _CmdZ2;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ4")]
        private global::System.Windows.Forms.Button _CmdZ4;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ3")]
        private global::System.Windows.Forms.Button _CmdZ3;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ9")]
        private global::System.Windows.Forms.Button _CmdZ9;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ8")]
        private global::System.Windows.Forms.Button _CmdZ8;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ7")]
        private global::System.Windows.Forms.Button _CmdZ7;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ6")]
        private global::System.Windows.Forms.Button _CmdZ6;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdZ5")]
        private global::System.Windows.Forms.Button _CmdZ5;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdCE")]
        private global::System.Windows.Forms.Button _CmdCE;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdNeu")]
        private global::System.Windows.Forms.Button _CmdNeu;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LblInfo")]
        private global::System.Windows.Forms.Label _LblInfo;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TxtEingabe")]
        private global::System.Windows.Forms.TextBox _TxtEingabe;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("CmdRichtig")]
        private global::System.Windows.Forms.Button _CmdRichtig;
        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("LblZufall")]
        private global::System.Windows.Forms.Label _LblZufall;

        public Form1()
        {
            InitializeComponent();
        }

        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            base.Dispose(disposing);
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            CmdEnde = new global::System.Windows.Forms.Button();
            GroupBox1 = new global::System.Windows.Forms.GroupBox();
            CmdZ0 = new global::System.Windows.Forms.Button();
            CmdZ1 = new global::System.Windows.Forms.Button();
            CmdZ2 = new global::System.Windows.Forms.Button();
            CmdZ4 = new global::System.Windows.Forms.Button();
            CmdZ3 = new global::System.Windows.Forms.Button();
            CmdZ9 = new global::System.Windows.Forms.Button();
            CmdZ8 = new global::System.Windows.Forms.Button();
            CmdZ7 = new global::System.Windows.Forms.Button();
            CmdZ6 = new global::System.Windows.Forms.Button();
            CmdZ5 = new global::System.Windows.Forms.Button();
            CmdCE = new global::System.Windows.Forms.Button();
            CmdNeu = new global::System.Windows.Forms.Button();
            LblInfo = new global::System.Windows.Forms.Label();
            TxtEingabe = new global::System.Windows.Forms.TextBox();
            CmdRichtig = new global::System.Windows.Forms.Button();
            LblZufall = new global::System.Windows.Forms.Label();
            SuspendLayout();
            // 
            // CmdEnde
            // 
            CmdEnde.BackColor = global::System.Drawing.Color.White;
            CmdEnde.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdEnde.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12.0F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, 1);
            CmdEnde.Location = new global::System.Drawing.Point(288, 296);
            CmdEnde.Name = "CmdEnde";
            CmdEnde.Size = new global::System.Drawing.Size(88, 40);
            CmdEnde.TabIndex = 18;
            CmdEnde.Text = "Ende";
            CmdEnde.UseVisualStyleBackColor = false;
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(CmdZ0);
            GroupBox1.Controls.Add(CmdZ1);
            GroupBox1.Controls.Add(CmdZ2);
            GroupBox1.Controls.Add(CmdZ4);
            GroupBox1.Controls.Add(CmdZ3);
            GroupBox1.Controls.Add(CmdZ5);
            GroupBox1.Controls.Add(CmdZ6);
            GroupBox1.Controls.Add(CmdZ7);
            GroupBox1.Controls.Add(CmdZ8);
            GroupBox1.Controls.Add(CmdZ9);
            GroupBox1.Controls.Add(CmdCE);
            GroupBox1.Location = new global::System.Drawing.Point(24, 80);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new global::System.Drawing.Size(368, 64);
            GroupBox1.TabIndex = 19;
            GroupBox1.TabStop = false;
            // 
            // CmdZ0
            // 
            CmdZ0.BackColor = global::System.Drawing.Color.White;
            CmdZ0.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ0.Location = new global::System.Drawing.Point(336, 16);
            CmdZ0.Name = "CmdZ0";
            CmdZ0.Size = new global::System.Drawing.Size(24, 32);
            CmdZ0.TabIndex = 25;
            CmdZ0.Text = "z0";
            CmdZ0.UseVisualStyleBackColor = false;
            // 
            // CmdZ1
            // 
            CmdZ1.BackColor = global::System.Drawing.Color.White;
            CmdZ1.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ1.Location = new global::System.Drawing.Point(24, 16);
            CmdZ1.Name = "CmdZ1";
            CmdZ1.Size = new global::System.Drawing.Size(24, 32);
            CmdZ1.TabIndex = 24;
            CmdZ1.Text = "z1";
            CmdZ1.UseVisualStyleBackColor = false;
            // 
            // CmdZ2
            // 
            CmdZ2.BackColor = global::System.Drawing.Color.White;
            CmdZ2.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ2.Location = new global::System.Drawing.Point(56, 16);
            CmdZ2.Name = "CmdZ2";
            CmdZ2.Size = new global::System.Drawing.Size(24, 32);
            CmdZ2.TabIndex = 27;
            CmdZ2.Text = "z2";
            CmdZ2.UseVisualStyleBackColor = false;
            // 
            // CmdZ4
            // 
            CmdZ4.BackColor = global::System.Drawing.Color.White;
            CmdZ4.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ4.Location = new global::System.Drawing.Point(120, 16);
            CmdZ4.Name = "CmdZ4";
            CmdZ4.Size = new global::System.Drawing.Size(24, 32);
            CmdZ4.TabIndex = 29;
            CmdZ4.Text = "z4";
            CmdZ4.UseVisualStyleBackColor = false;
            // 
            // CmdZ3
            // 
            CmdZ3.BackColor = global::System.Drawing.Color.White;
            CmdZ3.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ3.Location = new global::System.Drawing.Point(88, 16);
            CmdZ3.Name = "CmdZ3";
            CmdZ3.Size = new global::System.Drawing.Size(24, 32);
            CmdZ3.TabIndex = 31;
            CmdZ3.Text = "z3";
            CmdZ3.UseVisualStyleBackColor = false;
            // 
            // CmdZ9
            // 
            CmdZ9.BackColor = global::System.Drawing.Color.White;
            CmdZ9.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ9.Location = new global::System.Drawing.Point(304, 16);
            CmdZ9.Name = "CmdZ9";
            CmdZ9.Size = new global::System.Drawing.Size(24, 32);
            CmdZ9.TabIndex = 28;
            CmdZ9.Text = "z9";
            CmdZ9.UseVisualStyleBackColor = false;
            // 
            // CmdZ8
            // 
            CmdZ8.BackColor = global::System.Drawing.Color.White;
            CmdZ8.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ8.Location = new global::System.Drawing.Point(272, 16);
            CmdZ8.Name = "CmdZ8";
            CmdZ8.Size = new global::System.Drawing.Size(24, 32);
            CmdZ8.TabIndex = 30;
            CmdZ8.Text = "z8";
            CmdZ8.UseVisualStyleBackColor = false;
            // 
            // CmdZ7
            // 
            CmdZ7.BackColor = global::System.Drawing.Color.White;
            CmdZ7.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ7.Location = new global::System.Drawing.Point(240, 16);
            CmdZ7.Name = "CmdZ7";
            CmdZ7.Size = new global::System.Drawing.Size(24, 32);
            CmdZ7.TabIndex = 32;
            CmdZ7.Text = "z7";
            CmdZ7.UseVisualStyleBackColor = false;
            // 
            // CmdZ6
            // 
            CmdZ6.BackColor = global::System.Drawing.Color.White;
            CmdZ6.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ6.Location = new global::System.Drawing.Point(208, 16);
            CmdZ6.Name = "CmdZ6";
            CmdZ6.Size = new global::System.Drawing.Size(24, 32);
            CmdZ6.TabIndex = 34;
            CmdZ6.Text = "z6";
            CmdZ6.UseVisualStyleBackColor = false;
            // 
            // CmdZ5
            // 
            CmdZ5.BackColor = global::System.Drawing.Color.White;
            CmdZ5.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdZ5.Location = new global::System.Drawing.Point(176, 16);
            CmdZ5.Name = "CmdZ5";
            CmdZ5.Size = new global::System.Drawing.Size(24, 32);
            CmdZ5.TabIndex = 36;
            CmdZ5.Text = "z5";
            CmdZ5.UseVisualStyleBackColor = false;
            // 
            // CmdCE
            // 
            CmdCE.BackColor = global::System.Drawing.Color.White;
            CmdCE.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdCE.Location = new global::System.Drawing.Point(8, 24);
            CmdCE.Name = "CmdCE";
            CmdCE.Size = new global::System.Drawing.Size(16, 32);
            CmdCE.TabIndex = 26;
            CmdCE.Text = "C";
            CmdCE.UseVisualStyleBackColor = false;
            // 
            // CmdNeu
            // 
            CmdNeu.BackColor = global::System.Drawing.Color.White;
            CmdNeu.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdNeu.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 10.2F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, 1);
            CmdNeu.Location = new global::System.Drawing.Point(248, 16);
            CmdNeu.Name = "CmdNeu";
            CmdNeu.Size = new global::System.Drawing.Size(64, 24);
            CmdNeu.TabIndex = 22;
            CmdNeu.Text = "Neu";
            CmdNeu.UseVisualStyleBackColor = false;
            // 
            // LblInfo
            // 
            LblInfo.BackColor = global::System.Drawing.Color.White;
            LblInfo.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 15.75F, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, 1);
            LblInfo.ForeColor = global::System.Drawing.Color.FromArgb(192, 0, 0);
            LblInfo.Location = new global::System.Drawing.Point(8, 152);
            LblInfo.Name = "LblInfo";
            LblInfo.Size = new global::System.Drawing.Size(368, 56);
            LblInfo.TabIndex = 23;
            LblInfo.TextAlign = global::System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // TxtEingabe
            // 
            TxtEingabe.HideSelection = false;
            TxtEingabe.Location = new global::System.Drawing.Point(432, 80);
            TxtEingabe.MaxLength = 11;
            TxtEingabe.Name = "TxtEingabe";
            TxtEingabe.Size = new global::System.Drawing.Size(192, 31);
            TxtEingabe.TabIndex = 21;
            TxtEingabe.TextAlign = global::System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // CmdRichtig
            // 
            CmdRichtig.BackColor = global::System.Drawing.Color.White;
            CmdRichtig.Cursor = global::System.Windows.Forms.Cursors.Hand;
            CmdRichtig.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12.0F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, 1);
            CmdRichtig.Location = new global::System.Drawing.Point(432, 144);
            CmdRichtig.Name = "CmdRichtig";
            CmdRichtig.Size = new global::System.Drawing.Size(200, 36);
            CmdRichtig.TabIndex = 20;
            CmdRichtig.Text = "Eingabe Richtig ?";
            CmdRichtig.UseVisualStyleBackColor = false;
            // 
            // LblZufall
            // 
            LblZufall.BackColor = global::System.Drawing.Color.White;
            LblZufall.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
            LblZufall.Cursor = global::System.Windows.Forms.Cursors.Hand;
            LblZufall.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 36.0F, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, 1);
            LblZufall.ForeColor = global::System.Drawing.Color.FromArgb(192, 0, 0);
            LblZufall.ImageAlign = global::System.Drawing.ContentAlignment.TopLeft;
            LblZufall.Location = new global::System.Drawing.Point(96, 216);
            LblZufall.Name = "LblZufall";
            LblZufall.RightToLeft = global::System.Windows.Forms.RightToLeft.Yes;
            LblZufall.Size = new global::System.Drawing.Size(112, 104);
            LblZufall.TabIndex = 17;
            LblZufall.TextAlign = global::System.Drawing.ContentAlignment.TopCenter;
            // 
            // Form1
            // 
            AutoScaleBaseSize = new global::System.Drawing.Size(7, 18);
            AutoScaleDimensions = new global::System.Drawing.SizeF(9.0F, 20.0F);
            AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            BackColor = global::System.Drawing.Color.White;
            ClientSize = new global::System.Drawing.Size(648, 353);
            Controls.Add(CmdEnde);
            Controls.Add(GroupBox1);
            Controls.Add(TxtEingabe);
            Controls.Add(CmdRichtig);
            Controls.Add(LblZufall);
            Controls.Add(CmdNeu);
            Controls.Add(LblInfo);
            Font = new global::System.Drawing.Font("Microsoft Sans Serif", 17.25F, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, 1);
            FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.Fixed3D;
            Location = new global::System.Drawing.Point(8, 39);
            Name = "Form1";
            StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "Programm Eingabe: Zufallszahl erraten";
            GroupBox1.ResumeLayout(false);
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual global::System.Windows.Forms.Button CmdEnde
        {
            get { return _CmdEnde; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdEnde = value; }
        }

        internal virtual global::System.Windows.Forms.GroupBox GroupBox1
        {
            get { return _GroupBox1; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _GroupBox1 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ0
        {
            get { return _CmdZ0; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ0 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ1
        {
            get { return _CmdZ1; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ1 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ2
        {
            get { return _CmdZ2; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ2 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ4
        {
            get { return _CmdZ4; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ4 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ3
        {
            get { return _CmdZ3; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ3 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ9
        {
            get { return _CmdZ9; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ9 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ8
        {
            get { return _CmdZ8; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ8 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ7
        {
            get { return _CmdZ7; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ7 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ6
        {
            get { return _CmdZ6; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ6 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdZ5
        {
            get { return _CmdZ5; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdZ5 = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdCE
        {
            get { return _CmdCE; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdCE = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdNeu
        {
            get { return _CmdNeu; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdNeu = value; }
        }

        internal virtual global::System.Windows.Forms.Label LblInfo
        {
            get { return _LblInfo; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _LblInfo = value; }
        }

        internal virtual global::System.Windows.Forms.TextBox TxtEingabe
        {
            get { return _TxtEingabe; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _TxtEingabe = value; }
        }

        internal virtual global::System.Windows.Forms.Button CmdRichtig
        {
            get { return _CmdRichtig; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _CmdRichtig = value; }
        }

        internal virtual global::System.Windows.Forms.Label LblZufall
        {
            get { return _LblZufall; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _LblZufall = value; }
        }
    }
}
