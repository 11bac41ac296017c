/*
 * Sets up read-only history grids and their tab pages, then ends grid initialization and resumes
 * the form's suspended layouts.
 */
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;


namespace TradeComExample
{
    public partial class Form1 : System.Windows.Forms.Form
    {
        private void InitializeComponentPart5() {
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle6 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle7 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle8 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle9 = new System.Windows.Forms.DataGridViewCellStyle();
            // 
            // dgv1635
            // 
            dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window;
            dataGridViewCellStyle1.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.dgv1635.DefaultCellStyle = dataGridViewCellStyle1;
            this.dgv1635.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv1635.GridColor = System.Drawing.SystemColors.ActiveBorder;
            this.dgv1635.Location = new System.Drawing.Point(3, 3);
            this.dgv1635.Name = "dgv1635";
            this.dgv1635.ReadOnly = true;
            this.dgv1635.RowTemplate.Height = 24;
            this.dgv1635.Size = new System.Drawing.Size(1283, 355);
            this.dgv1635.TabIndex = 124;
            // 
            // tp1643
            // 
            this.tp1643.Controls.Add(this.dgv1643);
            this.tp1643.Location = new System.Drawing.Point(4, 22);
            this.tp1643.Name = "tp1643";
            this.tp1643.Padding = new System.Windows.Forms.Padding(3);
            this.tp1643.Size = new System.Drawing.Size(1289, 361);
            this.tp1643.TabIndex = 12;
            this.tp1643.Text = "履約查詢(1643)";
            this.tp1643.UseVisualStyleBackColor = true;
            // 
            // dgv1643
            // 
            this.dgv1643.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight;
            dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control;
            dataGridViewCellStyle2.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText;
            dataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            this.dgv1643.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle2;
            this.dgv1643.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window;
            dataGridViewCellStyle3.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.dgv1643.DefaultCellStyle = dataGridViewCellStyle3;
            this.dgv1643.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv1643.GridColor = System.Drawing.SystemColors.ActiveBorder;
            this.dgv1643.Location = new System.Drawing.Point(3, 3);
            this.dgv1643.Name = "dgv1643";
            this.dgv1643.ReadOnly = true;
            this.dgv1643.RowTemplate.Height = 24;
            this.dgv1643.Size = new System.Drawing.Size(1283, 355);
            this.dgv1643.TabIndex = 125;
            // 
            // tp1645
            // 
            this.tp1645.Controls.Add(this.dgv1645);
            this.tp1645.Location = new System.Drawing.Point(4, 22);
            this.tp1645.Name = "tp1645";
            this.tp1645.Padding = new System.Windows.Forms.Padding(3);
            this.tp1645.Size = new System.Drawing.Size(1289, 361);
            this.tp1645.TabIndex = 13;
            this.tp1645.Text = "平倉歷史(1645)";
            this.tp1645.UseVisualStyleBackColor = true;
            // 
            // dgv1645
            // 
            this.dgv1645.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight;
            dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control;
            dataGridViewCellStyle4.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText;
            dataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            this.dgv1645.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle4;
            this.dgv1645.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window;
            dataGridViewCellStyle5.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.dgv1645.DefaultCellStyle = dataGridViewCellStyle5;
            this.dgv1645.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv1645.GridColor = System.Drawing.SystemColors.ActiveBorder;
            this.dgv1645.Location = new System.Drawing.Point(3, 3);
            this.dgv1645.Name = "dgv1645";
            this.dgv1645.ReadOnly = true;
            this.dgv1645.RowTemplate.Height = 24;
            this.dgv1645.Size = new System.Drawing.Size(1283, 355);
            this.dgv1645.TabIndex = 125;
            // 
            // tabPage2
            // 
            this.tabPage2.Controls.Add(this.dgv1655);
            this.tabPage2.Location = new System.Drawing.Point(4, 22);
            this.tabPage2.Name = "tabPage2";
            this.tabPage2.Padding = new System.Windows.Forms.Padding(3);
            this.tabPage2.Size = new System.Drawing.Size(1289, 361);
            this.tabPage2.TabIndex = 14;
            this.tabPage2.Text = "成交歷史(1655)";
            this.tabPage2.UseVisualStyleBackColor = true;
            // 
            // dgv1655
            // 
            this.dgv1655.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight;
            dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control;
            dataGridViewCellStyle6.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText;
            dataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            this.dgv1655.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle6;
            this.dgv1655.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window;
            dataGridViewCellStyle7.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.dgv1655.DefaultCellStyle = dataGridViewCellStyle7;
            this.dgv1655.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv1655.GridColor = System.Drawing.SystemColors.ActiveBorder;
            this.dgv1655.Location = new System.Drawing.Point(3, 3);
            this.dgv1655.Name = "dgv1655";
            this.dgv1655.ReadOnly = true;
            this.dgv1655.RowTemplate.Height = 24;
            this.dgv1655.Size = new System.Drawing.Size(1283, 355);
            this.dgv1655.TabIndex = 126;
            // 
            // tp1659
            // 
            this.tp1659.Controls.Add(this.dgv1659);
            this.tp1659.Location = new System.Drawing.Point(4, 22);
            this.tp1659.Name = "tp1659";
            this.tp1659.Padding = new System.Windows.Forms.Padding(3);
            this.tp1659.Size = new System.Drawing.Size(1289, 361);
            this.tp1659.TabIndex = 15;
            this.tp1659.Text = "夜盤-權益數(1659)";
            this.tp1659.UseVisualStyleBackColor = true;
            // 
            // dgv1659
            // 
            this.dgv1659.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight;
            dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control;
            dataGridViewCellStyle8.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText;
            dataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
            this.dgv1659.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle8;
            this.dgv1659.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window;
            dataGridViewCellStyle9.Font = new System.Drawing.Font("新細明體", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(136)));
            dataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight;
            dataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
            dataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.dgv1659.DefaultCellStyle = dataGridViewCellStyle9;
            this.dgv1659.Dock = System.Windows.Forms.DockStyle.Fill;
            this.dgv1659.GridColor = System.Drawing.SystemColors.ActiveBorder;
            this.dgv1659.Location = new System.Drawing.Point(3, 3);
            this.dgv1659.Name = "dgv1659";
            this.dgv1659.ReadOnly = true;
            this.dgv1659.RowTemplate.Height = 24;
            this.dgv1659.Size = new System.Drawing.Size(1283, 355);
            this.dgv1659.TabIndex = 127;
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.SystemColors.Window;
            this.ClientSize = new System.Drawing.Size(1297, 652);
            this.Controls.Add(this.tcResult);
            this.Controls.Add(this.plStatus);
            this.Controls.Add(this.tabControl1);
            this.Name = "Form1";
            this.Text = "Form1";
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.tabControl1.ResumeLayout(false);
            this.tpLogin.ResumeLayout(false);
            this.tpLogin.PerformLayout();
            this.groupBox15.ResumeLayout(false);
            this.groupBox15.PerformLayout();
            this.tpOrder.ResumeLayout(false);
            this.tpOrder.PerformLayout();
            this.panel2.ResumeLayout(false);
            this.panel2.PerformLayout();
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            this.tpFOrder.ResumeLayout(false);
            this.tpFOrder.PerformLayout();
            this.gbMod.ResumeLayout(false);
            this.gbMod.PerformLayout();
            this.tpReport.ResumeLayout(false);
            this.tpReport.PerformLayout();
            this.gbTXMX.ResumeLayout(false);
            this.gbTXMX.PerformLayout();
            this.groupBox11.ResumeLayout(false);
            this.groupBox11.PerformLayout();
            this.groupBox10.ResumeLayout(false);
            this.groupBox10.PerformLayout();
            this.btnAcctList.ResumeLayout(false);
            this.btnAcctList.PerformLayout();
            this.groupBox12.ResumeLayout(false);
            this.groupBox12.PerformLayout();
            this.groupBox5.ResumeLayout(false);
            this.groupBox4.ResumeLayout(false);
            this.groupBox4.PerformLayout();
            this.groupBox3.ResumeLayout(false);
            this.groupBox3.PerformLayout();
            this.groupBox2.ResumeLayout(false);
            this.groupBox2.PerformLayout();
            this.tabPage1.ResumeLayout(false);
            this.groupBox6.ResumeLayout(false);
            this.groupBox6.PerformLayout();
            this.groupBox14.ResumeLayout(false);
            this.groupBox14.PerformLayout();
            this.groupBox9.ResumeLayout(false);
            this.groupBox9.PerformLayout();
            this.groupBox8.ResumeLayout(false);
            this.groupBox8.PerformLayout();
            this.groupBox7.ResumeLayout(false);
            this.groupBox7.PerformLayout();
            this.tabPage3.ResumeLayout(false);
            this.groupBox17.ResumeLayout(false);
            this.groupBox17.PerformLayout();
            this.groupBox16.ResumeLayout(false);
            this.groupBox16.PerformLayout();
            this.groupBox13.ResumeLayout(false);
            this.groupBox13.PerformLayout();
            this.gb1648.ResumeLayout(false);
            this.gb1648.PerformLayout();
            this.plStatus.ResumeLayout(false);
            this.panel1.ResumeLayout(false);
            this.panel1.PerformLayout();
            this.tcResult.ResumeLayout(false);
            this.tpMessage.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.Info)).EndInit();
            this.tpOrderRtn.ResumeLayout(false);
            this.tpOrderRtn.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv2011)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgv2010)).EndInit();
            this.tpForderRtn.ResumeLayout(false);
            this.tpForderRtn.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv3311)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgv3310)).EndInit();
            this.tp1616.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1616)).EndInit();
            this.tp1618.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1618)).EndInit();
            this.tp1614.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1614)).EndInit();
            this.tp1624.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1624)).EndInit();
            this.tp1626.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1626)).EndInit();
            this.tpForderMLeg.ResumeLayout(false);
            this.tpForderMLeg.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dgv3315)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dgv3314)).EndInit();
            this.tp1631.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1631)).EndInit();
            this.tp1633.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1633)).EndInit();
            this.tp1635.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1635)).EndInit();
            this.tp1643.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1643)).EndInit();
            this.tp1645.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1645)).EndInit();
            this.tabPage2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1655)).EndInit();
            this.tp1659.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.dgv1659)).EndInit();
            this.ResumeLayout(false);
        }
    }
}
