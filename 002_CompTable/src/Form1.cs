/*
 * A single Windows Forms window drives one motion-control board through the P1240 functions. The
 * user picks a board number and opens it, which sets axis parameters and shows two register
 * values. The user then builds a compare table or a speed table in unmanaged memory and starts a
 * point-to-point move. Once a table is built, a timer polls the board and shows the position and
 * two counts. The handlers share the open flag, the board number in Global.gCurrentBoard and the
 * two unmanaged pointers. OnClose undoes the open and frees both blocks, and it runs again on form
 * close if the board is still open.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

using System.Runtime.InteropServices;
using PCI1240;

namespace CompTable
{
	/// <summary>
	/// Form1 的摘要描述。
	/// </summary>
	public class Form1 : System.Windows.Forms.Form
	{
		private System.Windows.Forms.Label label6;
		private System.Windows.Forms.TextBox textBox_XPosi;
		private System.Windows.Forms.Label label1;
		private System.Windows.Forms.ComboBox comb_SelectBoard;
		private System.Windows.Forms.Button btn_Stop;
		private System.Windows.Forms.Button btn_ServoOn;
		private System.Windows.Forms.Button btn_Exit;
		private System.Windows.Forms.Button btn_CloseBoard;
		private System.Windows.Forms.Button btn_OpenBoard;
		private System.Windows.Forms.GroupBox groupBox3;
		private System.Windows.Forms.Label label16;
		private System.Windows.Forms.Label label15;
		private System.Windows.Forms.TextBox textBox_XDV;
		private System.Windows.Forms.TextBox textBox_XSV;
		private System.Windows.Forms.Label label14;
		private System.Windows.Forms.Timer timer1;
		private System.ComponentModel.IContainer components;
		/// <summary>
		/// Set true only after a successful open and cleared in OnClose; Exit and Form1_Closed use
		/// it to decide whether the board must be closed.
		/// </summary>
		private bool isDeviceOpened;
		private System.Windows.Forms.GroupBox groupBox1;
		private System.Windows.Forms.Button btn_CompInit;
		/// <summary>
		/// Entry count passed to both table-building calls and used as the fill-loop bound; it must
		/// not exceed the 1000-element arrays below or the fill loops throw.
		/// </summary>
		private uint P_NUM= 1000 ;
		private System.Windows.Forms.Button btn_SpeedTable_Init;
		private System.Windows.Forms.Button btn_Run;
		private System.Windows.Forms.Button btn_RstCnt;
		private System.Windows.Forms.Label label10;
		private System.Windows.Forms.Label label11;
		private System.Windows.Forms.TextBox txbCompValue;
		private System.Windows.Forms.TextBox txbCompValueN;
		private System.Windows.Forms.TextBox textBox1;

		private uint[] TableArray= new uint [1000];
		private P1240.MotSpeedTable[] SpeedTableArray= new P1240.MotSpeedTable [1000];

		/// <summary>
		/// Unmanaged copies of the two tables. They start as IntPtr.Zero, are replaced on each
		/// table click and are freed in OnClose; FreeHGlobal on IntPtr.Zero does nothing, so
		/// freeing before the first allocation is harmless.
		/// </summary>
		IntPtr pTableArray;
		IntPtr pSpeedTable;
		public Form1()

		{
			//
			// Windows Form 設計工具支援的必要項
			//
			InitializeComponent();
		}

		/// <summary>
		/// 清除任何使用中的資源。
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				if(components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region Windows Form 設計工具產生的程式碼
		/// <summary>
		/// 此為 Windows Form 設計工具支援所必須的方法 - 請勿使用程式碼編輯器修改
		/// 這個方法的內容。
		/// </summary>
		private void InitializeComponent()
		{
            this.components = new System.ComponentModel.Container();
            this.label6 = new System.Windows.Forms.Label();
            this.textBox_XPosi = new System.Windows.Forms.TextBox();
            this.label1 = new System.Windows.Forms.Label();
            this.comb_SelectBoard = new System.Windows.Forms.ComboBox();
            this.btn_Stop = new System.Windows.Forms.Button();
            this.btn_ServoOn = new System.Windows.Forms.Button();
            this.btn_Exit = new System.Windows.Forms.Button();
            this.btn_CloseBoard = new System.Windows.Forms.Button();
            this.btn_OpenBoard = new System.Windows.Forms.Button();
            this.groupBox3 = new System.Windows.Forms.GroupBox();
            this.label16 = new System.Windows.Forms.Label();
            this.label15 = new System.Windows.Forms.Label();
            this.textBox_XDV = new System.Windows.Forms.TextBox();
            this.textBox_XSV = new System.Windows.Forms.TextBox();
            this.label14 = new System.Windows.Forms.Label();
            this.timer1 = new System.Windows.Forms.Timer(this.components);
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.txbCompValueN = new System.Windows.Forms.TextBox();
            this.txbCompValue = new System.Windows.Forms.TextBox();
            this.btn_RstCnt = new System.Windows.Forms.Button();
            this.btn_Run = new System.Windows.Forms.Button();
            this.btn_SpeedTable_Init = new System.Windows.Forms.Button();
            this.btn_CompInit = new System.Windows.Forms.Button();
            this.label10 = new System.Windows.Forms.Label();
            this.label11 = new System.Windows.Forms.Label();
            this.textBox1 = new System.Windows.Forms.TextBox();
            this.groupBox3.SuspendLayout();
            this.groupBox1.SuspendLayout();
            this.SuspendLayout();
            // 
            // label6
            // 
            this.label6.Location = new System.Drawing.Point(112, 96);
            this.label6.Name = "label6";
            this.label6.Size = new System.Drawing.Size(38, 15);
            this.label6.TabIndex = 34;
            this.label6.Text = "[pulse]";
            // 
            // textBox_XPosi
            // 
            this.textBox_XPosi.Location = new System.Drawing.Point(24, 88);
            this.textBox_XPosi.Name = "textBox_XPosi";
            this.textBox_XPosi.ReadOnly = true;
            this.textBox_XPosi.Size = new System.Drawing.Size(83, 22);
            this.textBox_XPosi.TabIndex = 26;
            this.textBox_XPosi.Text = "";
            // 
            // label1
            // 
            this.label1.Location = new System.Drawing.Point(200, 8);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(40, 15);
            this.label1.TabIndex = 25;
            this.label1.Text = "Select";
            // 
            // comb_SelectBoard
            // 
            this.comb_SelectBoard.Items.AddRange(new object[] {
            "0",
            "1",
            "2",
            "3",
            "4",
            "5",
            "6",
            "7",
            "8",
            "9",
            "10",
            "11",
            "12",
            "13",
            "14",
            "15",
            "None"});
            this.comb_SelectBoard.Location = new System.Drawing.Point(200, 24);
            this.comb_SelectBoard.Name = "comb_SelectBoard";
            this.comb_SelectBoard.Size = new System.Drawing.Size(76, 20);
            this.comb_SelectBoard.TabIndex = 24;
            this.comb_SelectBoard.Text = "None";
            // 
            // btn_Stop
            // 
            this.btn_Stop.Enabled = false;
            this.btn_Stop.Location = new System.Drawing.Point(200, 112);
            this.btn_Stop.Name = "btn_Stop";
            this.btn_Stop.Size = new System.Drawing.Size(67, 30);
            this.btn_Stop.TabIndex = 23;
            this.btn_Stop.Text = "Stop";
            this.btn_Stop.Click += new System.EventHandler(this.btn_Stop_Click);
            // 
            // btn_ServoOn
            // 
            this.btn_ServoOn.Location = new System.Drawing.Point(200, 64);
            this.btn_ServoOn.Name = "btn_ServoOn";
            this.btn_ServoOn.Size = new System.Drawing.Size(67, 30);
            this.btn_ServoOn.TabIndex = 22;
            this.btn_ServoOn.Text = "Servo On";
            this.btn_ServoOn.Click += new System.EventHandler(this.btn_ServoOn_Click);
            // 
            // btn_Exit
            // 
            this.btn_Exit.Location = new System.Drawing.Point(280, 112);
            this.btn_Exit.Name = "btn_Exit";
            this.btn_Exit.Size = new System.Drawing.Size(77, 30);
            this.btn_Exit.TabIndex = 21;
            this.btn_Exit.Text = "Exit";
            this.btn_Exit.Click += new System.EventHandler(this.btn_Exit_Click);
            // 
            // btn_CloseBoard
            // 
            this.btn_CloseBoard.Enabled = false;
            this.btn_CloseBoard.Location = new System.Drawing.Point(280, 64);
            this.btn_CloseBoard.Name = "btn_CloseBoard";
            this.btn_CloseBoard.Size = new System.Drawing.Size(77, 30);
            this.btn_CloseBoard.TabIndex = 20;
            this.btn_CloseBoard.Text = "Close Board";
            this.btn_CloseBoard.Click += new System.EventHandler(this.btn_CloseBoard_Click);
            // 
            // btn_OpenBoard
            // 
            this.btn_OpenBoard.Location = new System.Drawing.Point(280, 24);
            this.btn_OpenBoard.Name = "btn_OpenBoard";
            this.btn_OpenBoard.Size = new System.Drawing.Size(77, 30);
            this.btn_OpenBoard.TabIndex = 19;
            this.btn_OpenBoard.Text = "Open Board";
            this.btn_OpenBoard.Click += new System.EventHandler(this.btn_OpenBoard_Click);
            // 
            // groupBox3
            // 
            this.groupBox3.Controls.Add(this.label16);
            this.groupBox3.Controls.Add(this.label15);
            this.groupBox3.Controls.Add(this.textBox_XDV);
            this.groupBox3.Controls.Add(this.textBox_XSV);
            this.groupBox3.Controls.Add(this.label14);
            this.groupBox3.Controls.Add(this.label6);
            this.groupBox3.Controls.Add(this.textBox_XPosi);
            this.groupBox3.Location = new System.Drawing.Point(8, 8);
            this.groupBox3.Name = "groupBox3";
            this.groupBox3.Size = new System.Drawing.Size(176, 120);
            this.groupBox3.TabIndex = 38;
            this.groupBox3.TabStop = false;
            this.groupBox3.Text = "X-Axis Status";
            // 
            // label16
            // 
            this.label16.Location = new System.Drawing.Point(24, 72);
            this.label16.Name = "label16";
            this.label16.Size = new System.Drawing.Size(72, 15);
            this.label16.TabIndex = 10;
            this.label16.Text = "Logic Counter";
            // 
            // label15
            // 
            this.label15.Location = new System.Drawing.Point(99, 21);
            this.label15.Name = "label15";
            this.label15.Size = new System.Drawing.Size(25, 15);
            this.label15.TabIndex = 9;
            this.label15.Text = "DV";
            // 
            // textBox_XDV
            // 
            this.textBox_XDV.Location = new System.Drawing.Point(99, 38);
            this.textBox_XDV.Name = "textBox_XDV";
            this.textBox_XDV.ReadOnly = true;
            this.textBox_XDV.Size = new System.Drawing.Size(63, 22);
            this.textBox_XDV.TabIndex = 2;
            this.textBox_XDV.Text = "";
            // 
            // textBox_XSV
            // 
            this.textBox_XSV.Location = new System.Drawing.Point(25, 38);
            this.textBox_XSV.Name = "textBox_XSV";
            this.textBox_XSV.ReadOnly = true;
            this.textBox_XSV.Size = new System.Drawing.Size(63, 22);
            this.textBox_XSV.TabIndex = 1;
            this.textBox_XSV.Text = "";
            // 
            // label14
            // 
            this.label14.Location = new System.Drawing.Point(25, 21);
            this.label14.Name = "label14";
            this.label14.Size = new System.Drawing.Size(23, 15);
            this.label14.TabIndex = 0;
            this.label14.Text = "SV";
            // 
            // timer1
            // 
            this.timer1.Tick += new System.EventHandler(this.timer1_Tick);
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.txbCompValueN);
            this.groupBox1.Controls.Add(this.txbCompValue);
            this.groupBox1.Controls.Add(this.btn_RstCnt);
            this.groupBox1.Controls.Add(this.btn_Run);
            this.groupBox1.Controls.Add(this.btn_SpeedTable_Init);
            this.groupBox1.Controls.Add(this.btn_CompInit);
            this.groupBox1.Controls.Add(this.label10);
            this.groupBox1.Controls.Add(this.label11);
            this.groupBox1.Location = new System.Drawing.Point(16, 160);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(328, 184);
            this.groupBox1.TabIndex = 39;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Compare Setting";
            // 
            // txbCompValueN
            // 
            this.txbCompValueN.Location = new System.Drawing.Point(168, 40);
            this.txbCompValueN.Name = "txbCompValueN";
            this.txbCompValueN.Size = new System.Drawing.Size(120, 22);
            this.txbCompValueN.TabIndex = 6;
            this.txbCompValueN.Text = "0";
            // 
            // txbCompValue
            // 
            this.txbCompValue.Location = new System.Drawing.Point(32, 40);
            this.txbCompValue.Name = "txbCompValue";
            this.txbCompValue.Size = new System.Drawing.Size(120, 22);
            this.txbCompValue.TabIndex = 4;
            this.txbCompValue.Text = "0";
            // 
            // btn_RstCnt
            // 
            this.btn_RstCnt.Enabled = false;
            this.btn_RstCnt.Location = new System.Drawing.Point(32, 144);
            this.btn_RstCnt.Name = "btn_RstCnt";
            this.btn_RstCnt.Size = new System.Drawing.Size(256, 24);
            this.btn_RstCnt.TabIndex = 3;
            this.btn_RstCnt.Text = "Reset Counter";
            this.btn_RstCnt.Click += new System.EventHandler(this.btn_RstCnt_Click);
            // 
            // btn_Run
            // 
            this.btn_Run.Enabled = false;
            this.btn_Run.Location = new System.Drawing.Point(32, 112);
            this.btn_Run.Name = "btn_Run";
            this.btn_Run.Size = new System.Drawing.Size(256, 24);
            this.btn_Run.TabIndex = 2;
            this.btn_Run.Text = "Run";
            this.btn_Run.Click += new System.EventHandler(this.btn_Run_Click);
            // 
            // btn_SpeedTable_Init
            // 
            this.btn_SpeedTable_Init.Enabled = false;
            this.btn_SpeedTable_Init.Location = new System.Drawing.Point(168, 72);
            this.btn_SpeedTable_Init.Name = "btn_SpeedTable_Init";
            this.btn_SpeedTable_Init.Size = new System.Drawing.Size(120, 32);
            this.btn_SpeedTable_Init.TabIndex = 1;
            this.btn_SpeedTable_Init.Text = "Speed Table Initial";
            this.btn_SpeedTable_Init.Click += new System.EventHandler(this.btn_SpeedTable_Init_Click);
            // 
            // btn_CompInit
            // 
            this.btn_CompInit.Enabled = false;
            this.btn_CompInit.Location = new System.Drawing.Point(32, 72);
            this.btn_CompInit.Name = "btn_CompInit";
            this.btn_CompInit.Size = new System.Drawing.Size(120, 32);
            this.btn_CompInit.TabIndex = 0;
            this.btn_CompInit.Text = "Compare Table Initial";
            this.btn_CompInit.Click += new System.EventHandler(this.btn_CompInit_Click);
            // 
            // label10
            // 
            this.label10.Location = new System.Drawing.Point(32, 24);
            this.label10.Name = "label10";
            this.label10.Size = new System.Drawing.Size(128, 24);
            this.label10.TabIndex = 5;
            this.label10.Text = "Compare Value of CMP+";
            // 
            // label11
            // 
            this.label11.Location = new System.Drawing.Point(168, 24);
            this.label11.Name = "label11";
            this.label11.Size = new System.Drawing.Size(128, 24);
            this.label11.TabIndex = 7;
            this.label11.Text = "Compare Value of CMP-";
            // 
            // textBox1
            // 
            this.textBox1.Location = new System.Drawing.Point(16, 352);
            this.textBox1.Multiline = true;
            this.textBox1.Name = "textBox1";
            this.textBox1.ReadOnly = true;
            this.textBox1.Size = new System.Drawing.Size(328, 48);
            this.textBox1.TabIndex = 40;
            this.textBox1.Text = "Step1: Select one of the tables to initial.                                          " +
    "Step2: Click \"Run\" to see the result of compare table.                        " +
    "Step3. For next cycle, click \"Reset Counter\" and repeat Step1 and 2.";
            // 
            // Form1
            // 
            this.AutoScaleBaseSize = new System.Drawing.Size(5, 15);
            this.ClientSize = new System.Drawing.Size(368, 414);
            this.Controls.Add(this.textBox1);
            this.Controls.Add(this.groupBox1);
            this.Controls.Add(this.groupBox3);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.comb_SelectBoard);
            this.Controls.Add(this.btn_Stop);
            this.Controls.Add(this.btn_ServoOn);
            this.Controls.Add(this.btn_Exit);
            this.Controls.Add(this.btn_CloseBoard);
            this.Controls.Add(this.btn_OpenBoard);
            this.Name = "Form1";
            this.Text = "Form1";
            this.Closed += new System.EventHandler(this.Form1_Closed);
            this.groupBox3.ResumeLayout(false);
            this.groupBox1.ResumeLayout(false);
            this.ResumeLayout(false);

		}
		#endregion

		/// <summary>
		/// 應用程式的主要進入點。
		/// </summary>
		
		[STAThread]
		static void Main() 
		{
			// Application.Run blocks until the form closes; Windows Forms needs the STAThread
			// attribute on Main.
			Application.Run(new Form1());
		}
		//事件處理程式
		private void btn_OpenBoard_Click(object sender, System.EventArgs e)
		{
			//宣告區域變數
			

			int RetVal=0;
			string ErrMsg;

			uint XSV = 0, YSV=0, ZSV=0, USV=0;
			uint XDV = 0, YDV=0, ZDV=0, UDV=0;

			// Items 0 to 15 give that board number and "None" gives 16; with no selection,
			// SelectedIndex is -1, which casts to 255.
			Global.gCurrentBoard = (byte) comb_SelectBoard.SelectedIndex;

			RetVal = P1240.P1240MotDevOpen(Global.gCurrentBoard);
			// On failure the error is shown and the handler returns before the flag is set or any
			// button changes.
			if(RetVal!=0)
			{
				Global.ShowError(RetVal);
				return;
			}
			ErrMsg="Open Board "+Global.gCurrentBoard +" Successfully";
			MessageBox.Show(ErrMsg,"BasicDrive");
		
			//設定旗標
			isDeviceOpened = true;
			//開啟控制按鈕
			comb_SelectBoard.Enabled = false;
			btn_OpenBoard.Enabled = false;
			btn_CloseBoard.Enabled = true;
			btn_Stop.Enabled = true; 
			btn_Exit.Enabled = false;

			btn_CompInit.Enabled= true;
			btn_SpeedTable_Init.Enabled=true;
			btn_Run.Enabled =true;
			btn_RstCnt.Enabled =true;

			//設定Pulse Mode
			uint PulseMode=0 ;
			// The same parameter set is applied with axis arguments 0 and 15; each failing call
			// shows its error and skips the remaining setup steps.
			uint Vel=1000 , Av=6000 , MaxVel=48000, MaxAcc=96000, MaxDec=8000 ;  //Vel, Av, MaxVel, MaxAcc, MaxDec 

			RetVal = P1240.P1240MotAxisParaSet(Global.gCurrentBoard,0 , PulseMode,  Vel , Av ,  MaxDec , MaxVel,  MaxAcc );
			//檢查錯誤
			if(RetVal!=0)
			{
				Global.ShowError(RetVal);
				return;
			}
			
			RetVal = P1240.P1240MotAxisParaSet(Global.gCurrentBoard,15 , PulseMode,  Vel , Av ,  MaxDec , MaxVel,  MaxAcc );
			//檢查錯誤
			if(RetVal!=0)
			{
				Global.ShowError(RetVal);
				return;
			}



			// Read t_SA, t_DV, t_SV, t_LV   register
			RetVal= P1240.P1240MotRdMutiReg (Global.gCurrentBoard , 15, 769, ref XSV,  ref YSV,  ref  ZSV ,  ref USV ) ;

			if(RetVal!=0)
			{
				Global.ShowError(RetVal);
				return;
			}
			textBox_XSV.Text =XSV.ToString();
			RetVal= P1240.P1240MotRdMutiReg (Global.gCurrentBoard , 15, 770, ref XDV,  ref YDV,  ref  ZDV ,  ref UDV ) ;

			if(RetVal!=0)
			{
				Global.ShowError(RetVal);
				return;
			}
			textBox_XDV.Text =XDV.ToString();
		}


		private void btn_ServoOn_Click(object sender, System.EventArgs e)
		{
			//顯示對話方塊 : ServoOnDlg
			ServoOnDlg dlg =new ServoOnDlg();
			dlg.ShowDialog();
		}

		private void btn_CloseBoard_Click(object sender, System.EventArgs e)
		{
			OnClose();
		}
		private void OnClose()
		{
			// Polling stops first so no tick reads registers after the board is closed.
			timer1.Enabled=false;
			//規範函式傳回值
			int  RetVal=0;
			string  ErrMsg;

			//關閉裝置
			RetVal=PCI1240.P1240.P1240MotDevClose(Global.gCurrentBoard);
			//檢查錯誤
			if(RetVal!=0)
			{
				Global.ShowError(RetVal);
				return;
			}
			ErrMsg="Close Board "+Global.gCurrentBoard +" Successfully";
			MessageBox.Show(ErrMsg,"BasicDrive");
			
			//設定旗標
			isDeviceOpened = false;

			//關閉控制按鈕
			btn_Stop.Enabled = false;
			
			comb_SelectBoard.Enabled = true;
			btn_OpenBoard.Enabled = true;
			
			btn_CloseBoard.Enabled = false;
			btn_Exit.Enabled =true;

			btn_CompInit.Enabled = false;
			btn_SpeedTable_Init.Enabled = false;
			btn_Run.Enabled = false;
			btn_RstCnt.Enabled = false;

			// 16 is the index of "None", so the combo box shows no board again.
			Global.gCurrentBoard = 16;
			comb_SelectBoard.SelectedIndex = 16;	

			//釋放記憶體
			Marshal.FreeHGlobal(pTableArray);
			Marshal.FreeHGlobal(pSpeedTable);
			// Zeroing after the free stops a later OnClose or table click from freeing the same
			// block twice.
			pTableArray = IntPtr.Zero;
			pSpeedTable = IntPtr.Zero;
		}

		private void btn_Exit_Click(object sender, System.EventArgs e)
		{
			// Exit is disabled while a board is open, so this branch normally sees false; Close
			// then raises Form1_Closed.
			if(isDeviceOpened == true)
			{
				OnClose();
			}
			Close();
		}

		private void btn_Stop_Click(object sender, System.EventArgs e)
		{
			//呼叫控制卡函式停止運動
			int RetVal=0;

			RetVal=P1240.P1240MotStop(Global.gCurrentBoard,15,0);
			
			//檢查錯誤
			if(RetVal!=0)
			{
				Global.ShowError(RetVal);
			}
		}

		private void Form1_Closed(object sender, System.EventArgs e)
		{
			// Closing the window any other way still closes the board and frees the tables.
			if(isDeviceOpened == true)
			{
				OnClose();
			}
		}

		
		private void btn_CompInit_Click(object sender, System.EventArgs e)
		{
			// The return codes of these setup calls are not checked.
			P1240.P1240SetOutputType(Global.gCurrentBoard, 1, 1);//COMPP,1: compare + ,2:compare -
			P1240.P1240EnableCompPLimit(Global.gCurrentBoard, 1, 0 );//Turn on or off compare + function
			P1240.P1240SetCompareObject(Global.gCurrentBoard, 1, 0 );//axis 0 and axis 1 are inverse.
			P1240.P1240MotEnableEvent(Global.gCurrentBoard, 1, 16 , 0, 0, 0);
			
			//Assign the comparison value 
			int i;
			for (i=0; i<P_NUM ; i++)
			{
				// Entry i holds 1000+200*i, which gives 1000, 1200 and so on up to 1000+200*999 =
				// 200800.
				TableArray[i] = (uint) (1000+200*i);
			}

			//define table array
			int size = Marshal.SizeOf(typeof(uint));
			// This holds 4 * 1000 = 4000 bytes. A new block is allocated on every click, and the
			// block of the click before is freed first.
			Marshal.FreeHGlobal(pTableArray);
			pTableArray = Marshal.AllocHGlobal( size * TableArray.Length );
		
			for(int k = 0; k < TableArray.Length; k++)
			{
				// Each value is written at byte offset k*size; for example, k=2 lands 8 bytes past
				// the start of the block.
				Marshal.StructureToPtr(TableArray[k], (IntPtr) ( (long) pTableArray + k * size),false);
			}

			//call build compare table function 
			P1240.P1240BuildCompTable(Global.gCurrentBoard, 1, pTableArray , P_NUM );

			// start to counte 
			timer1.Enabled = true ;

			
		}
		
		private void btn_SpeedTable_Init_Click(object sender, System.EventArgs e)
		{
			P1240.P1240SetOutputType(Global.gCurrentBoard, 1, 2);//COMPN,1: compare + ,2:compare -
			P1240.P1240EnableCompNLimit(Global.gCurrentBoard, 1, 0 );//Turn on or off compare - function
			P1240.P1240SetCompareObject(Global.gCurrentBoard, 1, 0 );//axis 0 and axis 1 are inverse.
			P1240.P1240MotEnableEvent(Global.gCurrentBoard, 1, 2 , 0, 0, 0);
			
			//Assign the spped and comparison value 
			int i;
			for (i=0; i<P_NUM ; i++)
			{
				// Even entries get speed 5000 and odd entries 6000. The comparison values follow
				// the same 1000+200*i series as the compare table.
				if(i%2==0)  {SpeedTableArray[i].dwSpeed =5000;}
				else  {SpeedTableArray[i].dwSpeed =6000;}
				SpeedTableArray[i].dwComp=(uint) (1000+200*i);
			}

			//define speed table array
			int size = Marshal.SizeOf(typeof(P1240.MotSpeedTable ));
			// The previous block is freed first so repeated clicks don't pile up allocations; size
			// comes from the struct's marshalled layout.
			Marshal.FreeHGlobal(pSpeedTable);
			pSpeedTable = Marshal.AllocHGlobal( size * SpeedTableArray.Length );
			
			int j;
			for(j = 0; j < SpeedTableArray.Length; j++)
				Marshal.StructureToPtr(SpeedTableArray[j], (IntPtr)((long)pSpeedTable + j * size), false);
			
			//call build speed table function 
			P1240.P1240BuildSpeedTable(Global.gCurrentBoard, 1, pSpeedTable , P_NUM );

			// start to counte 
			timer1.Enabled = true ;
		}

		private void btn_Run_Click(object sender, System.EventArgs e)
		{
			// 210000 is larger than the largest table value, 200800.
			P1240.P1240MotPtp(PCI1240.Global.gCurrentBoard,1,0,210000, 0, 0, 0);
		}

		private void btn_RstCnt_Click(object sender, System.EventArgs e)
		{
			int  Reg_Val = 0 ;
			// The form's instructions pair this reset with setting up a table again before the
			// next run.
			P1240.P1240SetTheorecticalRegister(Global.gCurrentBoard, 1 , Reg_Val);
		}

		/// <summary>
		/// Runs on the UI thread at the Windows Forms default interval of 100 ms, since none is
		/// set, so it can write to the text boxes directly.
		/// </summary>
		private void timer1_Tick(object sender, System.EventArgs e)
		{
			//規範函式傳回值
			int  RetVal=0;
			UInt32 Count =0;
			UInt32 XPosi = 0, YPosi =0 , ZPosi =0 , UPosi = 0 ;
			//Check current position
			RetVal= P1240.P1240MotRdMutiReg (Global.gCurrentBoard, 15,257, ref  XPosi, ref   YPosi  , ref  ZPosi  , ref  UPosi );

			if(RetVal!=0)
			{
				Global.ShowError(RetVal);
				return;
			}
			// The cast reads the unsigned bits as signed, so 4294967295 is shown as -1.
			textBox_XPosi.Text =((int) XPosi).ToString();
	
			// The two single-register reads reuse Count, and their return codes are not checked.
			RetVal= P1240.P1240MotRdReg (Global.gCurrentBoard, 1, 258, ref  Count);
			txbCompValue.Text = ((int) Count).ToString();

			RetVal= P1240.P1240MotRdReg (Global.gCurrentBoard, 1, 259, ref  Count);
			txbCompValueN.Text = ((int) Count).ToString();

		}


	}
}
