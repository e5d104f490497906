/*
 * Dialog that sets a SERVO_ON output level for chosen motion axes on the current PCI1240 board.
 * The user ticks axis check boxes and picks a level in each matching combo. For each ticked axis,
 * in X, Y, Z, U order, btn_OK_Click reads that axis's register, keeps its output nibble, sets or
 * clears bits using masks from Global, and writes the byte back as digital output.
 * Global.gCurrentBoard selects the board, and Global.ShowError reports any nonzero driver status.
 * Cancel closes the dialog without touching the hardware.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using PCI1240;


namespace CompTable
{
	/// <summary>
	/// ServoOnDlg 的摘要说明。
	/// </summary>
	public class ServoOnDlg : System.Windows.Forms.Form
	{
		private System.Windows.Forms.Label label1;
		private System.Windows.Forms.Label label2;
		private System.Windows.Forms.Label label3;
		private System.Windows.Forms.Label label4;
		private System.Windows.Forms.ComboBox comb_XAxis;
		private System.Windows.Forms.ComboBox comb_YAxis;
		private System.Windows.Forms.ComboBox comb_ZAxis;
		private System.Windows.Forms.ComboBox comb_UAxis;
		private System.Windows.Forms.Button btn_OK;
		private System.Windows.Forms.Button btn_Cancel;
		private System.Windows.Forms.CheckBox checkBox_XAxis;
		private System.Windows.Forms.CheckBox checkBox_YAxis;
		private System.Windows.Forms.CheckBox checkBox_ZAxis;
		private System.Windows.Forms.CheckBox checkBox_UAxis;  

		/// <summary>
		/// 必需的设计器变量。
		/// </summary>
		private System.ComponentModel.Container components = null;

		public ServoOnDlg()
		{
			//
			// Windows 窗体设计器支持所必需的
			//
			InitializeComponent();
		}

		/// <summary>
		/// 清理所有正在使用的资源。
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				if (components != null) 
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region Windows 窗体设计器生成的代码
		/// <summary>
		/// 设计器支持所需的方法 - 不要使用代码编辑器修改
		/// 此方法的内容。
		/// </summary>
		private void InitializeComponent()
		{
			this.label1 = new System.Windows.Forms.Label();
			this.label2 = new System.Windows.Forms.Label();
			this.label3 = new System.Windows.Forms.Label();
			this.label4 = new System.Windows.Forms.Label();
			this.checkBox_XAxis = new System.Windows.Forms.CheckBox();
			this.checkBox_YAxis = new System.Windows.Forms.CheckBox();
			this.checkBox_ZAxis = new System.Windows.Forms.CheckBox();
			this.checkBox_UAxis = new System.Windows.Forms.CheckBox();
			this.comb_XAxis = new System.Windows.Forms.ComboBox();
			this.comb_YAxis = new System.Windows.Forms.ComboBox();
			this.comb_ZAxis = new System.Windows.Forms.ComboBox();
			this.comb_UAxis = new System.Windows.Forms.ComboBox();
			this.btn_OK = new System.Windows.Forms.Button();
			this.btn_Cancel = new System.Windows.Forms.Button();
			this.SuspendLayout();
			// 
			// label1
			// 
			this.label1.Location = new System.Drawing.Point(13, 15);
			this.label1.Name = "label1";
			this.label1.Size = new System.Drawing.Size(291, 21);
			this.label1.TabIndex = 0;
			this.label1.Text = "1. SERVO_ON signal can only be used for Servo Motor.";
			// 
			// label2
			// 
			this.label2.Location = new System.Drawing.Point(13, 31);
			this.label2.Name = "label2";
			this.label2.Size = new System.Drawing.Size(291, 30);
			this.label2.TabIndex = 1;
			this.label2.Text = "2. Make sure the OUT6 channel is connected to the SERVO_ON signal on the Servo Mo" +
				"tor. ";
			// 
			// label3
			// 
			this.label3.Location = new System.Drawing.Point(25, 72);
			this.label3.Name = "label3";
			this.label3.Size = new System.Drawing.Size(74, 15);
			this.label3.TabIndex = 2;
			this.label3.Text = "Operate Axis";
			// 
			// label4
			// 
			this.label4.Location = new System.Drawing.Point(96, 72);
			this.label4.Name = "label4";
			this.label4.Size = new System.Drawing.Size(67, 22);
			this.label4.TabIndex = 3;
			this.label4.Text = "Active level";
			// 
			// checkBox_XAxis
			// 
			this.checkBox_XAxis.Location = new System.Drawing.Point(25, 89);
			this.checkBox_XAxis.Name = "checkBox_XAxis";
			this.checkBox_XAxis.Size = new System.Drawing.Size(67, 18);
			this.checkBox_XAxis.TabIndex = 4;
			this.checkBox_XAxis.Text = "X Axis";
			// 
			// checkBox_YAxis
			// 
			this.checkBox_YAxis.Location = new System.Drawing.Point(25, 122);
			this.checkBox_YAxis.Name = "checkBox_YAxis";
			this.checkBox_YAxis.Size = new System.Drawing.Size(67, 19);
			this.checkBox_YAxis.TabIndex = 5;
			this.checkBox_YAxis.Text = "Y Axis";
			// 
			// checkBox_ZAxis
			// 
			this.checkBox_ZAxis.Location = new System.Drawing.Point(25, 155);
			this.checkBox_ZAxis.Name = "checkBox_ZAxis";
			this.checkBox_ZAxis.Size = new System.Drawing.Size(67, 19);
			this.checkBox_ZAxis.TabIndex = 6;
			this.checkBox_ZAxis.Text = "Z Axis";
			// 
			// checkBox_UAxis
			// 
			this.checkBox_UAxis.Location = new System.Drawing.Point(25, 188);
			this.checkBox_UAxis.Name = "checkBox_UAxis";
			this.checkBox_UAxis.Size = new System.Drawing.Size(67, 18);
			this.checkBox_UAxis.TabIndex = 7;
			this.checkBox_UAxis.Text = "U Axis";
			// 
			// comb_XAxis
			// 
			this.comb_XAxis.Items.AddRange(new object[] {
															"1(high)",
															"0(low)"});
			this.comb_XAxis.Location = new System.Drawing.Point(105, 89);
			this.comb_XAxis.Name = "comb_XAxis";
			this.comb_XAxis.Size = new System.Drawing.Size(84, 21);
			this.comb_XAxis.TabIndex = 8;
			this.comb_XAxis.Text = "1(high)";
			// 
			// comb_YAxis
			// 
			this.comb_YAxis.Items.AddRange(new object[] {
															"1(high)",
															"0(low)"});
			this.comb_YAxis.Location = new System.Drawing.Point(105, 122);
			this.comb_YAxis.Name = "comb_YAxis";
			this.comb_YAxis.Size = new System.Drawing.Size(84, 21);
			this.comb_YAxis.TabIndex = 9;
			this.comb_YAxis.Text = "1(high)";
			// 
			// comb_ZAxis
			// 
			this.comb_ZAxis.Items.AddRange(new object[] {
															"1(high)",
															"0(low)"});
			this.comb_ZAxis.Location = new System.Drawing.Point(105, 155);
			this.comb_ZAxis.Name = "comb_ZAxis";
			this.comb_ZAxis.Size = new System.Drawing.Size(84, 21);
			this.comb_ZAxis.TabIndex = 10;
			this.comb_ZAxis.Text = "1(high)";
			// 
			// comb_UAxis
			// 
			this.comb_UAxis.Items.AddRange(new object[] {
															"1(high)",
															"0(low)"});
			this.comb_UAxis.Location = new System.Drawing.Point(105, 188);
			this.comb_UAxis.Name = "comb_UAxis";
			this.comb_UAxis.Size = new System.Drawing.Size(84, 21);
			this.comb_UAxis.TabIndex = 11;
			this.comb_UAxis.Text = "1(high)";
			// 
			// btn_OK
			// 
			this.btn_OK.Location = new System.Drawing.Point(216, 112);
			this.btn_OK.Name = "btn_OK";
			this.btn_OK.Size = new System.Drawing.Size(67, 26);
			this.btn_OK.TabIndex = 12;
			this.btn_OK.Text = "OK";
			this.btn_OK.Click += new System.EventHandler(this.btn_OK_Click);
			// 
			// btn_Cancel
			// 
			this.btn_Cancel.Location = new System.Drawing.Point(216, 168);
			this.btn_Cancel.Name = "btn_Cancel";
			this.btn_Cancel.Size = new System.Drawing.Size(67, 26);
			this.btn_Cancel.TabIndex = 13;
			this.btn_Cancel.Text = "Cancel";
			this.btn_Cancel.Click += new System.EventHandler(this.btn_Cancel_Click);
			// 
			// ServoOnDlg
			// 
			this.AutoScaleBaseSize = new System.Drawing.Size(5, 13);
			this.ClientSize = new System.Drawing.Size(313, 246);
			this.Controls.Add(this.btn_Cancel);
			this.Controls.Add(this.btn_OK);
			this.Controls.Add(this.comb_UAxis);
			this.Controls.Add(this.comb_ZAxis);
			this.Controls.Add(this.comb_YAxis);
			this.Controls.Add(this.comb_XAxis);
			this.Controls.Add(this.checkBox_UAxis);
			this.Controls.Add(this.checkBox_ZAxis);
			this.Controls.Add(this.checkBox_YAxis);
			this.Controls.Add(this.checkBox_XAxis);
			this.Controls.Add(this.label4);
			this.Controls.Add(this.label3);
			this.Controls.Add(this.label2);
			this.Controls.Add(this.label1);
			this.Name = "ServoOnDlg";
			this.Text = "ServoOn";
			this.ResumeLayout(false);

		}
		#endregion

		private void btn_OK_Click(object sender, System.EventArgs e)
		{
			int status;
			// data holds one raw register read per axis and writeData holds the byte sent to that
			// axis; indexes 0 to 3 match X, Y, Z, U.
			uint[] data = new uint[4];
			byte[] writeData= new Byte[4];

			//if no board is open (board 16), the instructions will be returned
			if(Global.gCurrentBoard==16)
			{
				// The dialog closes without reading or writing the card.
				this.Close();
				return;
			}

			//Set the active level of the OUT6 value for X channel 
			if(checkBox_XAxis.Checked)
			{
				// The axis argument is a single bit: 1 for X, 2 for Y, 4 for Z and 8 for U, as the
				// other branches show.
				status = PCI1240.P1240.P1240MotRdReg(Global.gCurrentBoard,1,534,ref data[0]);
				if(status!=0)
				{
					Global.ShowError(status);
					// A failed read returns with the dialog still open and skips every later axis,
					// while axes already written keep their new output.
					return ;
				}
				// Keeps bits 8 to 11 of the register as the current output state; for example,
				// 0x0A35 shifted right by 8 gives 0x0A, and masking with 15 gives 10.
				data[0]=(data[0]>>8)&15;
				writeData[0]=(byte)data[0];

				// Index 0 is the "1(high)" item; any other index, including no selection at all,
				// takes the low branch.
				if(comb_XAxis.SelectedIndex==0)
				{
					writeData[0] = (byte)(writeData[0] | Global.SERVO_HIGH_ACTIVE);
				}
				else
				{
					writeData[0] = (byte)(writeData[0] & Global.SERVO_LOW_ACTIVE);
				}
				status = PCI1240.P1240.P1240MotDO(Global.gCurrentBoard,1,writeData[0]);
				if(status!=0)
				{
					// Unlike a read failure, a write failure is only reported, and the handler
					// goes on to the next axis and then closes.
					Global.ShowError(status);
				}
			}
			//Set the active level of the OUT6 value for Y channel 
			if(checkBox_YAxis.Checked)
			{
				status = PCI1240.P1240.P1240MotRdReg(Global.gCurrentBoard,2,534,ref data[1]);
				if(status!=0)
				{
					Global.ShowError(status);
					return ;
				}
				data[1]=(data[1]>>8)&15;
				writeData[1]=(byte)data[1];

				if(comb_YAxis.SelectedIndex==0)
				{
					writeData[1] = (byte)(writeData[1] | Global.SERVO_HIGH_ACTIVE);
				}
				else
				{
					writeData[1] = (byte)(writeData[1] & Global.SERVO_LOW_ACTIVE);
				}
				status = PCI1240.P1240.P1240MotDO(Global.gCurrentBoard,2,writeData[1]);
				if(status!=0)
				{
					Global.ShowError(status);
				}
			}
			//Set the active level of the OUT6 value for Z channel 
			if(checkBox_ZAxis.Checked)
			{
				status = PCI1240.P1240.P1240MotRdReg(Global.gCurrentBoard,4,534,ref data[2]);
				if(status!=0)
				{
					Global.ShowError(status);
					return ;
				}
				data[2]=(data[2]>>8)&15;
				status = PCI1240.P1240.P1240MotRdReg(Global.gCurrentBoard,4,534,ref data[2]);
				data[2]=(data[2]>>8)&15;
				writeData[2]=(byte)data[2];

				if(comb_ZAxis.SelectedIndex==0)
				{
					writeData[2] = (byte)(writeData[2] | Global.SERVO_HIGH_ACTIVE);
				}
				else
				{
					writeData[2] = (byte)(writeData[2] & Global.SERVO_LOW_ACTIVE);
				}
				status = PCI1240.P1240.P1240MotDO(Global.gCurrentBoard,4,writeData[2]);
				if(status!=0)
				{
					Global.ShowError(status);
				}
			}
			//Set the active level of the OUT6 value for U channel 
			if(checkBox_UAxis.Checked)
			{
				status = PCI1240.P1240.P1240MotRdReg(Global.gCurrentBoard,8,534,ref data[3]);
				if(status!=0)
				{
					Global.ShowError(status);
					return ;
				}
				data[3]=(data[3]>>8)&15;
				writeData[3]=(byte)data[3];

				if(comb_UAxis.SelectedIndex==0)
				{
					writeData[3] = (byte)(writeData[3] | Global.SERVO_HIGH_ACTIVE);
				}
				else
				{
					writeData[3] = (byte)(writeData[3] & Global.SERVO_LOW_ACTIVE);
				}
				status = PCI1240.P1240.P1240MotDO(Global.gCurrentBoard,8,writeData[3]);
				if(status!=0)
				{
					Global.ShowError(status);
				}
			}

			// Reached once every ticked axis is handled, even if some writes failed.
			this.Close();
		}

		private void btn_Cancel_Click(object sender, System.EventArgs e)
		{
			this.Close();
		}

	}
}
