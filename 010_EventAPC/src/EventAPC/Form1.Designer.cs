namespace EventAPC
{
    partial class Form1
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.lblInterruptTimes = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.Label4 = new System.Windows.Forms.Label();
            this.lblTimes = new System.Windows.Forms.Label();
            this.btnInterrupt = new System.Windows.Forms.Button();
            this.lxbShow = new System.Windows.Forms.ListBox();
            this.btnExit = new System.Windows.Forms.Button();
            this.btnActive = new System.Windows.Forms.Button();
            this.cbxActiveBoard = new System.Windows.Forms.ComboBox();
            this.lblTotalBoard_PISO_730A = new System.Windows.Forms.Label();
            this.Label71 = new System.Windows.Forms.Label();
            this.Label3 = new System.Windows.Forms.Label();
            this.lblTotalBoard_PISO_730 = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.timer1 = new System.Windows.Forms.Timer(this.components);
            this.SuspendLayout();
            // 
            // lblInterruptTimes
            // 
            this.lblInterruptTimes.AutoSize = true;
            this.lblInterruptTimes.Font = new System.Drawing.Font("PMingLiU", 26.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.lblInterruptTimes.Location = new System.Drawing.Point(297, 168);
            this.lblInterruptTimes.Name = "lblInterruptTimes";
            this.lblInterruptTimes.Size = new System.Drawing.Size(32, 35);
            this.lblInterruptTimes.TabIndex = 553;
            this.lblInterruptTimes.Text = "0";
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Location = new System.Drawing.Point(201, 183);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(81, 12);
            this.Label2.TabIndex = 552;
            this.Label2.Text = "Interrupt count :";
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Location = new System.Drawing.Point(12, 183);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(122, 12);
            this.Label4.TabIndex = 551;
            this.Label4.Text = "Run MyFunction Times :";
            // 
            // lblTimes
            // 
            this.lblTimes.AutoSize = true;
            this.lblTimes.Font = new System.Drawing.Font("PMingLiU", 26.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.lblTimes.Location = new System.Drawing.Point(140, 168);
            this.lblTimes.Name = "lblTimes";
            this.lblTimes.Size = new System.Drawing.Size(32, 35);
            this.lblTimes.TabIndex = 550;
            this.lblTimes.Text = "0";
            // 
            // btnInterrupt
            // 
            this.btnInterrupt.Enabled = false;
            this.btnInterrupt.Location = new System.Drawing.Point(94, 218);
            this.btnInterrupt.Name = "btnInterrupt";
            this.btnInterrupt.Size = new System.Drawing.Size(99, 23);
            this.btnInterrupt.TabIndex = 549;
            this.btnInterrupt.Text = "Simulate interrupt";
            this.btnInterrupt.UseVisualStyleBackColor = true;
            this.btnInterrupt.Click += new System.EventHandler(this.btnInterrupt_Click);
            // 
            // lxbShow
            // 
            this.lxbShow.FormattingEnabled = true;
            this.lxbShow.ItemHeight = 12;
            this.lxbShow.Items.AddRange(new object[] {
            "Use interrupt to call function",
            "Please connect the CON2 with CON3"});
            this.lxbShow.Location = new System.Drawing.Point(11, 53);
            this.lxbShow.Name = "lxbShow";
            this.lxbShow.Size = new System.Drawing.Size(365, 112);
            this.lxbShow.TabIndex = 548;
            // 
            // btnExit
            // 
            this.btnExit.Location = new System.Drawing.Point(303, 217);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(75, 23);
            this.btnExit.TabIndex = 547;
            this.btnExit.Text = "Exit";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // btnActive
            // 
            this.btnActive.Enabled = false;
            this.btnActive.Location = new System.Drawing.Point(13, 218);
            this.btnActive.Name = "btnActive";
            this.btnActive.Size = new System.Drawing.Size(75, 23);
            this.btnActive.TabIndex = 546;
            this.btnActive.Text = "Active";
            this.btnActive.UseVisualStyleBackColor = true;
            this.btnActive.Click += new System.EventHandler(this.btnActive_Click);
            // 
            // cbxActiveBoard
            // 
            this.cbxActiveBoard.FormattingEnabled = true;
            this.cbxActiveBoard.Location = new System.Drawing.Point(255, 18);
            this.cbxActiveBoard.Name = "cbxActiveBoard";
            this.cbxActiveBoard.Size = new System.Drawing.Size(121, 20);
            this.cbxActiveBoard.TabIndex = 545;
            this.cbxActiveBoard.SelectedIndexChanged += new System.EventHandler(this.cbxActiveBoard_SelectedIndexChanged);
            // 
            // lblTotalBoard_PISO_730A
            // 
            this.lblTotalBoard_PISO_730A.AutoSize = true;
            this.lblTotalBoard_PISO_730A.Location = new System.Drawing.Point(120, 21);
            this.lblTotalBoard_PISO_730A.Name = "lblTotalBoard_PISO_730A";
            this.lblTotalBoard_PISO_730A.Size = new System.Drawing.Size(43, 12);
            this.lblTotalBoard_PISO_730A.TabIndex = 544;
            this.lblTotalBoard_PISO_730A.Text = "EMPTY";
            // 
            // Label71
            // 
            this.Label71.AutoSize = true;
            this.Label71.Location = new System.Drawing.Point(49, 21);
            this.Label71.Name = "Label71";
            this.Label71.Size = new System.Drawing.Size(65, 12);
            this.Label71.TabIndex = 543;
            this.Label71.Text = "PISO-730A :";
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.Location = new System.Drawing.Point(179, 21);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(64, 12);
            this.Label3.TabIndex = 542;
            this.Label3.Text = "ActiveBoard";
            // 
            // lblTotalBoard_PISO_730
            // 
            this.lblTotalBoard_PISO_730.AutoSize = true;
            this.lblTotalBoard_PISO_730.Location = new System.Drawing.Point(120, 9);
            this.lblTotalBoard_PISO_730.Name = "lblTotalBoard_PISO_730";
            this.lblTotalBoard_PISO_730.Size = new System.Drawing.Size(43, 12);
            this.lblTotalBoard_PISO_730.TabIndex = 541;
            this.lblTotalBoard_PISO_730.Text = "EMPTY";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(9, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(105, 12);
            this.Label1.TabIndex = 540;
            this.Label1.Text = "Found   PISO-730    :";
            // 
            // timer1
            // 
            this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(390, 248);
            this.Controls.Add(this.lblInterruptTimes);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label4);
            this.Controls.Add(this.lblTimes);
            this.Controls.Add(this.btnInterrupt);
            this.Controls.Add(this.lxbShow);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnActive);
            this.Controls.Add(this.cbxActiveBoard);
            this.Controls.Add(this.lblTotalBoard_PISO_730A);
            this.Controls.Add(this.Label71);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.lblTotalBoard_PISO_730);
            this.Controls.Add(this.Label1);
            this.Name = "Form1";
            this.Text = "PISO-730(A) EventAPC";
            this.Load += new System.EventHandler(this.Form1_Load);
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        internal System.Windows.Forms.Label lblInterruptTimes;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.Label lblTimes;
        internal System.Windows.Forms.Button btnInterrupt;
        internal System.Windows.Forms.ListBox lxbShow;
        internal System.Windows.Forms.Button btnExit;
        internal System.Windows.Forms.Button btnActive;
        internal System.Windows.Forms.ComboBox cbxActiveBoard;
        internal System.Windows.Forms.Label lblTotalBoard_PISO_730A;
        internal System.Windows.Forms.Label Label71;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.Label lblTotalBoard_PISO_730;
        internal System.Windows.Forms.Label Label1;
        private System.Windows.Forms.Timer timer1;
    }
}
