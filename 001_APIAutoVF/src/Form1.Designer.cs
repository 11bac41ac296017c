namespace API_AutoVF
{
    partial class Form1
    {
        /// <summary>
        /// 設計工具所需的變數。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary> 
        /// 清除任何使用中的資源。
        /// </summary>
        /// <param name="disposing">如果應該處置 Managed 資源則為 true，否則為 false。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region 設計工具產生的程式碼

        /// <summary>
        /// 此為設計工具支援所需的方法 - 請勿使用程式碼編輯器修改
        /// 這個方法的內容。
        /// </summary>
        private void InitializeComponent()
        {
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
            this.tcResult = new System.Windows.Forms.TabControl();
            this.tpMessage = new System.Windows.Forms.TabPage();
            this.Info = new System.Windows.Forms.DataGridView();
            this.ColumnTime = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ColumnMsg = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.tpLogin = new System.Windows.Forms.TabPage();
            this.tbPwd = new System.Windows.Forms.MaskedTextBox();
            this.cbShowPwd = new System.Windows.Forms.CheckBox();
            this.cbShowID = new System.Windows.Forms.CheckBox();
            this.label5 = new System.Windows.Forms.Label();
            this.plIP = new System.Windows.Forms.Panel();
            this.tbIP = new System.Windows.Forms.TextBox();
            this.lbIP = new System.Windows.Forms.Label();
            this.label2 = new System.Windows.Forms.Label();
            this.tbAccount = new System.Windows.Forms.TextBox();
            this.label3 = new System.Windows.Forms.Label();
            this.tbBroker = new System.Windows.Forms.TextBox();
            this.label4 = new System.Windows.Forms.Label();
            this.label1 = new System.Windows.Forms.Label();
            this.label14 = new System.Windows.Forms.Label();
            this.tbID = new System.Windows.Forms.TextBox();
            this.btnLogin = new System.Windows.Forms.Button();
            this.tabControl1 = new System.Windows.Forms.TabControl();
            this.tcResult.SuspendLayout();
            this.tpMessage.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.Info)).BeginInit();
            this.tpLogin.SuspendLayout();
            this.plIP.SuspendLayout();
            this.tabControl1.SuspendLayout();
            this.SuspendLayout();
            // 
            // tcResult
            // 
            this.tcResult.Controls.Add(this.tpMessage);
            this.tcResult.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tcResult.Location = new System.Drawing.Point(0, 162);
            this.tcResult.Name = "tcResult";
            this.tcResult.SelectedIndex = 0;
            this.tcResult.Size = new System.Drawing.Size(525, 280);
            this.tcResult.TabIndex = 7;
            // 
            // tpMessage
            // 
            this.tpMessage.Controls.Add(this.Info);
            this.tpMessage.Location = new System.Drawing.Point(4, 22);
            this.tpMessage.Name = "tpMessage";
            this.tpMessage.Padding = new System.Windows.Forms.Padding(3);
            this.tpMessage.Size = new System.Drawing.Size(517, 254);
            this.tpMessage.TabIndex = 0;
            this.tpMessage.Text = "訊息(ALL)";
            this.tpMessage.UseVisualStyleBackColor = true;
            // 
            // Info
            // 
            this.Info.AllowUserToAddRows = false;
            this.Info.AllowUserToDeleteRows = false;
            this.Info.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells;
            this.Info.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells;
            this.Info.BackgroundColor = System.Drawing.Color.White;
            this.Info.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.Info.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken;
            this.Info.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
            dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSlateGray;
            dataGridViewCellStyle1.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle1.ForeColor = System.Drawing.Color.White;
            dataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            this.Info.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle1;
            this.Info.ColumnHeadersHeight = 22;
            this.Info.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.ColumnTime,
            this.ColumnMsg});
            dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window;
            dataGridViewCellStyle2.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.Info.DefaultCellStyle = dataGridViewCellStyle2;
            this.Info.Dock = System.Windows.Forms.DockStyle.Fill;
            this.Info.EnableHeadersVisualStyles = false;
            this.Info.GridColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(0)))), ((int)(((byte)(64)))));
            this.Info.Location = new System.Drawing.Point(3, 3);
            this.Info.Name = "Info";
            this.Info.ReadOnly = true;
            dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control;
            dataGridViewCellStyle3.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText;
            dataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            this.Info.RowHeadersDefaultCellStyle = dataGridViewCellStyle3;
            this.Info.RowHeadersVisible = false;
            dataGridViewCellStyle4.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black;
            this.Info.RowsDefaultCellStyle = dataGridViewCellStyle4;
            this.Info.RowTemplate.Height = 24;
            this.Info.ShowEditingIcon = false;
            this.Info.Size = new System.Drawing.Size(511, 248);
            this.Info.TabIndex = 57;
            this.Info.TabStop = false;
            // 
            // ColumnTime
            // 
            this.ColumnTime.HeaderText = "TIME(Local)";
            this.ColumnTime.Name = "ColumnTime";
            this.ColumnTime.ReadOnly = true;
            this.ColumnTime.Width = 112;
            // 
            // ColumnMsg
            // 
            this.ColumnMsg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            dataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            this.ColumnMsg.DefaultCellStyle = dataGridViewCellStyle5;
            this.ColumnMsg.HeaderText = "MESSAGE";
            this.ColumnMsg.Name = "ColumnMsg";
            this.ColumnMsg.ReadOnly = true;
            // 
            // tpLogin
            // 
            this.tpLogin.Controls.Add(this.tbPwd);
            this.tpLogin.Controls.Add(this.cbShowPwd);
            this.tpLogin.Controls.Add(this.cbShowID);
            this.tpLogin.Controls.Add(this.label5);
            this.tpLogin.Controls.Add(this.plIP);
            this.tpLogin.Controls.Add(this.lbIP);
            this.tpLogin.Controls.Add(this.label2);
            this.tpLogin.Controls.Add(this.tbAccount);
            this.tpLogin.Controls.Add(this.label3);
            this.tpLogin.Controls.Add(this.tbBroker);
            this.tpLogin.Controls.Add(this.label4);
            this.tpLogin.Controls.Add(this.label1);
            this.tpLogin.Controls.Add(this.label14);
            this.tpLogin.Controls.Add(this.tbID);
            this.tpLogin.Controls.Add(this.btnLogin);
            this.tpLogin.Location = new System.Drawing.Point(4, 26);
            this.tpLogin.Name = "tpLogin";
            this.tpLogin.Padding = new System.Windows.Forms.Padding(3);
            this.tpLogin.Size = new System.Drawing.Size(517, 132);
            this.tpLogin.TabIndex = 0;
            this.tpLogin.Text = "登入";
            this.tpLogin.UseVisualStyleBackColor = true;
            // 
            // tbPwd
            // 
            this.tbPwd.Font = new System.Drawing.Font("新細明體", 12F);
            this.tbPwd.Location = new System.Drawing.Point(276, 45);
            this.tbPwd.Name = "tbPwd";
            this.tbPwd.PasswordChar = '*';
            this.tbPwd.Size = new System.Drawing.Size(100, 27);
            this.tbPwd.TabIndex = 1;
            // 
            // cbShowPwd
            // 
            this.cbShowPwd.Appearance = System.Windows.Forms.Appearance.Button;
            this.cbShowPwd.AutoSize = true;
            this.cbShowPwd.Image = global::API_AutoVF.Properties.Resources.EyeClose;
            this.cbShowPwd.Location = new System.Drawing.Point(376, 45);
            this.cbShowPwd.Name = "cbShowPwd";
            this.cbShowPwd.Size = new System.Drawing.Size(26, 26);
            this.cbShowPwd.TabIndex = 139;
            this.cbShowPwd.UseVisualStyleBackColor = true;
            this.cbShowPwd.CheckedChanged += new System.EventHandler(this.cbShowPwd_CheckedChanged);
            // 
            // cbShowID
            // 
            this.cbShowID.Appearance = System.Windows.Forms.Appearance.Button;
            this.cbShowID.AutoSize = true;
            this.cbShowID.ForeColor = System.Drawing.Color.Gray;
            this.cbShowID.Image = global::API_AutoVF.Properties.Resources.EyeClose;
            this.cbShowID.Location = new System.Drawing.Point(203, 44);
            this.cbShowID.Name = "cbShowID";
            this.cbShowID.Size = new System.Drawing.Size(26, 26);
            this.cbShowID.TabIndex = 138;
            this.cbShowID.UseVisualStyleBackColor = true;
            this.cbShowID.CheckedChanged += new System.EventHandler(this.cbShowID_CheckedChanged);
            // 
            // label5
            // 
            this.label5.AutoSize = true;
            this.label5.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.label5.Font = new System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.label5.ForeColor = System.Drawing.Color.Red;
            this.label5.Location = new System.Drawing.Point(3, 113);
            this.label5.Name = "label5";
            this.label5.Size = new System.Drawing.Size(358, 16);
            this.label5.TabIndex = 137;
            this.label5.Text = "請注意: 看到 \"API驗證成功\"訊息,才算驗證完成";
            // 
            // plIP
            // 
            this.plIP.Controls.Add(this.tbIP);
            this.plIP.Font = new System.Drawing.Font("新細明體", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.plIP.Location = new System.Drawing.Point(105, 10);
            this.plIP.Name = "plIP";
            this.plIP.Size = new System.Drawing.Size(116, 30);
            this.plIP.TabIndex = 136;
            this.plIP.Visible = false;
            // 
            // tbIP
            // 
            this.tbIP.Location = new System.Drawing.Point(4, 4);
            this.tbIP.Name = "tbIP";
            this.tbIP.Size = new System.Drawing.Size(110, 23);
            this.tbIP.TabIndex = 0;
            this.tbIP.Text = "10.99.0.157";
            this.tbIP.DoubleClick += new System.EventHandler(this.tbIP_DoubleClick);
            // 
            // lbIP
            // 
            this.lbIP.Location = new System.Drawing.Point(105, 19);
            this.lbIP.Name = "lbIP";
            this.lbIP.Size = new System.Drawing.Size(242, 21);
            this.lbIP.TabIndex = 135;
            this.lbIP.Text = "10.99.0.157:8000";
            this.lbIP.DoubleClick += new System.EventHandler(this.lbIP_DoubleClick);
            // 
            // label2
            // 
            this.label2.AutoSize = true;
            this.label2.Location = new System.Drawing.Point(235, 79);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(40, 16);
            this.label2.TabIndex = 134;
            this.label2.Text = "帳號";
            // 
            // tbAccount
            // 
            this.tbAccount.Location = new System.Drawing.Point(278, 77);
            this.tbAccount.Name = "tbAccount";
            this.tbAccount.Size = new System.Drawing.Size(98, 27);
            this.tbAccount.TabIndex = 3;
            // 
            // label3
            // 
            this.label3.AutoSize = true;
            this.label3.Location = new System.Drawing.Point(14, 79);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(88, 16);
            this.label3.TabIndex = 133;
            this.label3.Text = "分公司代碼";
            // 
            // tbBroker
            // 
            this.tbBroker.Location = new System.Drawing.Point(104, 74);
            this.tbBroker.Name = "tbBroker";
            this.tbBroker.Size = new System.Drawing.Size(98, 27);
            this.tbBroker.TabIndex = 2;
            // 
            // label4
            // 
            this.label4.AutoSize = true;
            this.label4.Location = new System.Drawing.Point(236, 49);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(40, 16);
            this.label4.TabIndex = 129;
            this.label4.Text = "密碼";
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(27, 50);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(72, 16);
            this.label1.TabIndex = 128;
            this.label1.Text = "身份證號";
            // 
            // label14
            // 
            this.label14.AutoSize = true;
            this.label14.Location = new System.Drawing.Point(30, 20);
            this.label14.Name = "label14";
            this.label14.Size = new System.Drawing.Size(72, 16);
            this.label14.TabIndex = 127;
            this.label14.Text = "認證主機";
            // 
            // tbID
            // 
            this.tbID.Location = new System.Drawing.Point(104, 43);
            this.tbID.Name = "tbID";
            this.tbID.Size = new System.Drawing.Size(98, 27);
            this.tbID.TabIndex = 0;
            this.tbID.KeyDown += new System.Windows.Forms.KeyEventHandler(this.tbID_KeyDown);
            this.tbID.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.tbID_KeyPress);
            this.tbID.Leave += new System.EventHandler(this.tbID_Leave);
            // 
            // btnLogin
            // 
            this.btnLogin.Location = new System.Drawing.Point(418, 43);
            this.btnLogin.Name = "btnLogin";
            this.btnLogin.Size = new System.Drawing.Size(82, 61);
            this.btnLogin.TabIndex = 4;
            this.btnLogin.Text = "API申請驗證";
            this.btnLogin.UseVisualStyleBackColor = true;
            this.btnLogin.Click += new System.EventHandler(this.btnLogin_Click);
            // 
            // tabControl1
            // 
            this.tabControl1.Controls.Add(this.tpLogin);
            this.tabControl1.Dock = System.Windows.Forms.DockStyle.Top;
            this.tabControl1.Font = new System.Drawing.Font("新細明體", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            this.tabControl1.Location = new System.Drawing.Point(0, 0);
            this.tabControl1.Name = "tabControl1";
            this.tabControl1.SelectedIndex = 0;
            this.tabControl1.Size = new System.Drawing.Size(525, 162);
            this.tabControl1.TabIndex = 1;
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(525, 442);
            this.Controls.Add(this.tcResult);
            this.Controls.Add(this.tabControl1);
            this.KeyPreview = true;
            this.Name = "Form1";
            this.Text = "Form1";
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.Shown += new System.EventHandler(this.Form1_Shown);
            this.KeyDown += new System.Windows.Forms.KeyEventHandler(this.Form1_KeyDown);
            this.tcResult.ResumeLayout(false);
            this.tpMessage.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.Info)).EndInit();
            this.tpLogin.ResumeLayout(false);
            this.tpLogin.PerformLayout();
            this.plIP.ResumeLayout(false);
            this.plIP.PerformLayout();
            this.tabControl1.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #endregion

        private System.Windows.Forms.TabControl tcResult;
        private System.Windows.Forms.TabPage tpMessage;
        private System.Windows.Forms.DataGridView Info;
        private System.Windows.Forms.DataGridViewTextBoxColumn ColumnTime;
        private System.Windows.Forms.DataGridViewTextBoxColumn ColumnMsg;
        private System.Windows.Forms.TabPage tpLogin;
        private System.Windows.Forms.Button btnLogin;
        private System.Windows.Forms.TabControl tabControl1;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.TextBox tbAccount;
        private System.Windows.Forms.Label label3;
        private System.Windows.Forms.TextBox tbBroker;
        private System.Windows.Forms.Label label4;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.Label label14;
        private System.Windows.Forms.TextBox tbID;
        private System.Windows.Forms.Label lbIP;
        private System.Windows.Forms.Panel plIP;
        private System.Windows.Forms.TextBox tbIP;
        private System.Windows.Forms.CheckBox cbShowPwd;
        private System.Windows.Forms.CheckBox cbShowID;
        private System.Windows.Forms.Label label5;
        private System.Windows.Forms.MaskedTextBox tbPwd;
    }
}
