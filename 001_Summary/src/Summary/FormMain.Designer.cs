using WizardControl;

namespace Summary {
	public partial class FormMain : System.Windows.Forms.Form {

		/// <summary>
		/// Designer-built layout; each tool page repeats one template, and Suspend/Resume pairs
		/// keep layout from running mid-construction.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent() 
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FormMain));
			this.SplitContainer1 = new System.Windows.Forms.SplitContainer();
			this.Panel1 = new System.Windows.Forms.Panel();
			this.PictureBox1 = new System.Windows.Forms.PictureBox();
			this.TabControl1 = new System.Windows.Forms.TabControl();
			this.TabPage1 = new System.Windows.Forms.TabPage();
			this.p_about = new System.Windows.Forms.Panel();
			this.TextBox5 = new System.Windows.Forms.TextBox();
			this.TextBox4 = new System.Windows.Forms.TextBox();
			this.GroupBox1 = new System.Windows.Forms.GroupBox();
			this.PictureBox2 = new System.Windows.Forms.PictureBox();
			this.Button1 = new System.Windows.Forms.Button();
			this.Label5 = new System.Windows.Forms.Label();
			this.Label4 = new System.Windows.Forms.Label();
			this.lbl = new System.Windows.Forms.Label();
			this.TabPage2 = new System.Windows.Forms.TabPage();
			this.Panel2 = new System.Windows.Forms.Panel();
			this.GroupBox2 = new System.Windows.Forms.GroupBox();
			this.PictureBox3 = new System.Windows.Forms.PictureBox();
			this.TextBox6 = new System.Windows.Forms.TextBox();
			this.TextBox7 = new System.Windows.Forms.TextBox();
			this.Button2 = new System.Windows.Forms.Button();
			this.Label1 = new System.Windows.Forms.Label();
			this.Label2 = new System.Windows.Forms.Label();
			this.Label3 = new System.Windows.Forms.Label();
			this.TabPage5 = new System.Windows.Forms.TabPage();
			this.Panel5 = new System.Windows.Forms.Panel();
			this.GroupBox6 = new System.Windows.Forms.GroupBox();
			this.PictureBox6 = new System.Windows.Forms.PictureBox();
			this.TextBox9 = new System.Windows.Forms.TextBox();
			this.TextBox10 = new System.Windows.Forms.TextBox();
			this.Button5 = new System.Windows.Forms.Button();
			this.Label12 = new System.Windows.Forms.Label();
			this.Label13 = new System.Windows.Forms.Label();
			this.Label14 = new System.Windows.Forms.Label();
			this.TabPage11 = new System.Windows.Forms.TabPage();
			this.Panel12 = new System.Windows.Forms.Panel();
			this.GroupBox10 = new System.Windows.Forms.GroupBox();
			this.PictureBox11 = new System.Windows.Forms.PictureBox();
			this.TextBox28 = new System.Windows.Forms.TextBox();
			this.TextBox29 = new System.Windows.Forms.TextBox();
			this.Button13 = new System.Windows.Forms.Button();
			this.Label35 = new System.Windows.Forms.Label();
			this.Label36 = new System.Windows.Forms.Label();
			this.Label37 = new System.Windows.Forms.Label();
			this.TabPage12 = new System.Windows.Forms.TabPage();
			this.Panel13 = new System.Windows.Forms.Panel();
			this.GroupBox11 = new System.Windows.Forms.GroupBox();
			this.PictureBox12 = new System.Windows.Forms.PictureBox();
			this.TextBox30 = new System.Windows.Forms.TextBox();
			this.TextBox31 = new System.Windows.Forms.TextBox();
			this.Button14 = new System.Windows.Forms.Button();
			this.Label38 = new System.Windows.Forms.Label();
			this.Label39 = new System.Windows.Forms.Label();
			this.Label40 = new System.Windows.Forms.Label();
			this.TabPage14 = new System.Windows.Forms.TabPage();
			this.Panel15 = new System.Windows.Forms.Panel();
			this.GroupBox13 = new System.Windows.Forms.GroupBox();
			this.PictureBox14 = new System.Windows.Forms.PictureBox();
			this.TextBox34 = new System.Windows.Forms.TextBox();
			this.TextBox35 = new System.Windows.Forms.TextBox();
			this.Button16 = new System.Windows.Forms.Button();
			this.Label44 = new System.Windows.Forms.Label();
			this.Label45 = new System.Windows.Forms.Label();
			this.Label46 = new System.Windows.Forms.Label();
			this.TabPage10 = new System.Windows.Forms.TabPage();
			this.Panel11 = new System.Windows.Forms.Panel();
			this.GroupBox9 = new System.Windows.Forms.GroupBox();
			this.PictureBox10 = new System.Windows.Forms.PictureBox();
			this.TextBox26 = new System.Windows.Forms.TextBox();
			this.TextBox27 = new System.Windows.Forms.TextBox();
			this.Button11 = new System.Windows.Forms.Button();
			this.Label30 = new System.Windows.Forms.Label();
			this.Label32 = new System.Windows.Forms.Label();
			this.Label33 = new System.Windows.Forms.Label();
			this.TabPageH = new System.Windows.Forms.TabPage();
			this.Panel9 = new System.Windows.Forms.Panel();
			this.GroupBox3 = new System.Windows.Forms.GroupBox();
			this.PictureBox9 = new System.Windows.Forms.PictureBox();
			this.TextBox17 = new System.Windows.Forms.TextBox();
			this.TextBox18 = new System.Windows.Forms.TextBox();
			this.Button8 = new System.Windows.Forms.Button();
			this.Label24 = new System.Windows.Forms.Label();
			this.Label25 = new System.Windows.Forms.Label();
			this.Label26 = new System.Windows.Forms.Label();
			this.TabPage13 = new System.Windows.Forms.TabPage();
			this.Panel14 = new System.Windows.Forms.Panel();
			this.GroupBox12 = new System.Windows.Forms.GroupBox();
			this.PictureBox13 = new System.Windows.Forms.PictureBox();
			this.TextBox32 = new System.Windows.Forms.TextBox();
			this.TextBox33 = new System.Windows.Forms.TextBox();
			this.Button15 = new System.Windows.Forms.Button();
			this.Label41 = new System.Windows.Forms.Label();
			this.Label42 = new System.Windows.Forms.Label();
			this.Label43 = new System.Windows.Forms.Label();
			this.TabPage3 = new System.Windows.Forms.TabPage();
			this.Panel3 = new System.Windows.Forms.Panel();
			this.GroupBox4 = new System.Windows.Forms.GroupBox();
			this.PictureBox4 = new System.Windows.Forms.PictureBox();
			this.TextBox1 = new System.Windows.Forms.TextBox();
			this.TextBox2 = new System.Windows.Forms.TextBox();
			this.Button3 = new System.Windows.Forms.Button();
			this.Label6 = new System.Windows.Forms.Label();
			this.Label7 = new System.Windows.Forms.Label();
			this.Label8 = new System.Windows.Forms.Label();
			this.TabPage4 = new System.Windows.Forms.TabPage();
			this.Panel4 = new System.Windows.Forms.Panel();
			this.GroupBox5 = new System.Windows.Forms.GroupBox();
			this.PictureBox5 = new System.Windows.Forms.PictureBox();
			this.TextBox3 = new System.Windows.Forms.TextBox();
			this.TextBox8 = new System.Windows.Forms.TextBox();
			this.Button4 = new System.Windows.Forms.Button();
			this.Label9 = new System.Windows.Forms.Label();
			this.Label10 = new System.Windows.Forms.Label();
			this.Label11 = new System.Windows.Forms.Label();
			this.TabPage6 = new System.Windows.Forms.TabPage();
			this.Panel6 = new System.Windows.Forms.Panel();
			this.GroupBox7 = new System.Windows.Forms.GroupBox();
			this.PictureBox7 = new System.Windows.Forms.PictureBox();
			this.TextBox11 = new System.Windows.Forms.TextBox();
			this.TextBox12 = new System.Windows.Forms.TextBox();
			this.Button6 = new System.Windows.Forms.Button();
			this.Label15 = new System.Windows.Forms.Label();
			this.Label16 = new System.Windows.Forms.Label();
			this.Label17 = new System.Windows.Forms.Label();
			this.TabPage7 = new System.Windows.Forms.TabPage();
			this.Panel7 = new System.Windows.Forms.Panel();
			this.GroupBox8 = new System.Windows.Forms.GroupBox();
			this.PictureBox8 = new System.Windows.Forms.PictureBox();
			this.TextBox13 = new System.Windows.Forms.TextBox();
			this.TextBox14 = new System.Windows.Forms.TextBox();
			this.Button7 = new System.Windows.Forms.Button();
			this.Label18 = new System.Windows.Forms.Label();
			this.Label19 = new System.Windows.Forms.Label();
			this.Label20 = new System.Windows.Forms.Label();
			this.TabPage8 = new System.Windows.Forms.TabPage();
			this.Panel10 = new System.Windows.Forms.Panel();
			this.TextBox21 = new System.Windows.Forms.TextBox();
			this.TextBox22 = new System.Windows.Forms.TextBox();
			this.Button10 = new System.Windows.Forms.Button();
			this.TextBox19 = new System.Windows.Forms.TextBox();
			this.TextBox20 = new System.Windows.Forms.TextBox();
			this.Button9 = new System.Windows.Forms.Button();
			this.Label27 = new System.Windows.Forms.Label();
			this.Label28 = new System.Windows.Forms.Label();
			this.Label29 = new System.Windows.Forms.Label();
			this.TabPage15 = new System.Windows.Forms.TabPage();
			this.Panel16 = new System.Windows.Forms.Panel();
			this.GroupBox14 = new System.Windows.Forms.GroupBox();
			this.PictureBox15 = new System.Windows.Forms.PictureBox();
			this.TextBox37 = new System.Windows.Forms.TextBox();
			this.TextBox38 = new System.Windows.Forms.TextBox();
			this.Button18 = new System.Windows.Forms.Button();
			this.Label34 = new System.Windows.Forms.Label();
			this.Label47 = new System.Windows.Forms.Label();
			this.Label48 = new System.Windows.Forms.Label();
			this.TabPage9 = new System.Windows.Forms.TabPage();
			this.Panel8 = new System.Windows.Forms.Panel();
			this.cmbTagSource = new System.Windows.Forms.ComboBox();
			this.Label49 = new System.Windows.Forms.Label();
			this.TBWsPwd = new System.Windows.Forms.TextBox();
			this.ckWsPwd = new System.Windows.Forms.CheckBox();
			this.TBFilePwd = new System.Windows.Forms.TextBox();
			this.ckFilePwd = new System.Windows.Forms.CheckBox();
			this.ckUpdateLink = new System.Windows.Forms.CheckBox();
			this.ckUnFilter = new System.Windows.Forms.CheckBox();
			this.LinkLabel3 = new System.Windows.Forms.LinkLabel();
			this.Button17 = new System.Windows.Forms.Button();
			this.TextBox36 = new System.Windows.Forms.TextBox();
			this.ckRealDataArea = new System.Windows.Forms.CheckBox();
			this.Button12 = new System.Windows.Forms.Button();
			this.LinkLabel2 = new System.Windows.Forms.LinkLabel();
			this.LinkLabel4 = new System.Windows.Forms.LinkLabel();
			this.TextBox23 = new System.Windows.Forms.TextBox();
			this.TextBox24 = new System.Windows.Forms.TextBox();
			this.Label31 = new System.Windows.Forms.Label();
			this.btn_reg = new System.Windows.Forms.Button();
			this.lbl_RegInfo = new System.Windows.Forms.Label();
			this.LinkLabel1 = new System.Windows.Forms.LinkLabel();
			this.TextBox15 = new System.Windows.Forms.TextBox();
			this.tbSoftVersion = new System.Windows.Forms.TextBox();
			this.Label21 = new System.Windows.Forms.Label();
			this.Label22 = new System.Windows.Forms.Label();
			this.Label23 = new System.Windows.Forms.Label();
			this.ImageList1 = new System.Windows.Forms.ImageList(this.components);
			this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
			this.ExpandTreeView1 = new ExpandTreeView();
			this.GuiderCtl1 = new GuiderCtl();
			this.GuiderCtl2 = new GuiderCtl();
			this.GuiderCtl3 = new GuiderCtl();
			this.GuiderCtl4 = new GuiderCtl();
			this.GuiderCtl5 = new GuiderCtl();
			this.GuiderCtl6 = new GuiderCtl();
			this.GuiderCtl15 = new GuiderCtl();
			this.GuiderCtl7 = new GuiderCtl();
			this.GuiderCtl8 = new GuiderCtl();
			this.GuiderCtl9 = new GuiderCtl();
			this.GuiderCtl10 = new GuiderCtl();
			this.GuiderCtl11 = new GuiderCtl();
			this.GuiderCtl12 = new GuiderCtl();
			this.GuiderCtl14 = new GuiderCtl();
			this.GuiderCtl13 = new GuiderCtl();
			this.GuiderCtl16 = new GuiderCtl();
			((System.ComponentModel.ISupportInitialize)(this.SplitContainer1)).BeginInit();
			this.SplitContainer1.Panel1.SuspendLayout();
			this.SplitContainer1.Panel2.SuspendLayout();
			this.SplitContainer1.SuspendLayout();
			this.Panel1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox1)).BeginInit();
			this.TabControl1.SuspendLayout();
			this.TabPage1.SuspendLayout();
			this.p_about.SuspendLayout();
			this.GroupBox1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox2)).BeginInit();
			this.TabPage2.SuspendLayout();
			this.Panel2.SuspendLayout();
			this.GroupBox2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox3)).BeginInit();
			this.TabPage5.SuspendLayout();
			this.Panel5.SuspendLayout();
			this.GroupBox6.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox6)).BeginInit();
			this.TabPage11.SuspendLayout();
			this.Panel12.SuspendLayout();
			this.GroupBox10.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox11)).BeginInit();
			this.TabPage12.SuspendLayout();
			this.Panel13.SuspendLayout();
			this.GroupBox11.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox12)).BeginInit();
			this.TabPage14.SuspendLayout();
			this.Panel15.SuspendLayout();
			this.GroupBox13.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox14)).BeginInit();
			this.TabPage10.SuspendLayout();
			this.Panel11.SuspendLayout();
			this.GroupBox9.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox10)).BeginInit();
			this.TabPageH.SuspendLayout();
			this.Panel9.SuspendLayout();
			this.GroupBox3.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox9)).BeginInit();
			this.TabPage13.SuspendLayout();
			this.Panel14.SuspendLayout();
			this.GroupBox12.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox13)).BeginInit();
			this.TabPage3.SuspendLayout();
			this.Panel3.SuspendLayout();
			this.GroupBox4.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox4)).BeginInit();
			this.TabPage4.SuspendLayout();
			this.Panel4.SuspendLayout();
			this.GroupBox5.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox5)).BeginInit();
			this.TabPage6.SuspendLayout();
			this.Panel6.SuspendLayout();
			this.GroupBox7.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox7)).BeginInit();
			this.TabPage7.SuspendLayout();
			this.Panel7.SuspendLayout();
			this.GroupBox8.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox8)).BeginInit();
			this.TabPage8.SuspendLayout();
			this.Panel10.SuspendLayout();
			this.TabPage15.SuspendLayout();
			this.Panel16.SuspendLayout();
			this.GroupBox14.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PictureBox15)).BeginInit();
			this.TabPage9.SuspendLayout();
			this.Panel8.SuspendLayout();
			this.SuspendLayout();
			// 
			// SplitContainer1
			// 
			this.SplitContainer1.BackColor = System.Drawing.Color.White;
			this.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.SplitContainer1.IsSplitterFixed = true;
			this.SplitContainer1.Location = new System.Drawing.Point(0, 0);
			this.SplitContainer1.Name = "SplitContainer1";
			// 
			// SplitContainer1.Panel1
			// 
			this.SplitContainer1.Panel1.BackColor = System.Drawing.Color.LightBlue;
			this.SplitContainer1.Panel1.Controls.Add(this.Panel1);
			// 
			// SplitContainer1.Panel2
			// 
			this.SplitContainer1.Panel2.Controls.Add(this.TabControl1);
			this.SplitContainer1.Size = new System.Drawing.Size(924, 597);
			this.SplitContainer1.SplitterDistance = 192;
			this.SplitContainer1.SplitterWidth = 1;
			this.SplitContainer1.TabIndex = 0;
			// 
			// Panel1
			// 
			this.Panel1.BackColor = System.Drawing.Color.White;
			this.Panel1.Controls.Add(this.ExpandTreeView1);
			this.Panel1.Controls.Add(this.PictureBox1);
			this.Panel1.Location = new System.Drawing.Point(0, 0);
			this.Panel1.Name = "Panel1";
			this.Panel1.Size = new System.Drawing.Size(186, 636);
			this.Panel1.TabIndex = 3;
			// 
			// PictureBox1
			// 
			this.PictureBox1.Image = ImageTable.CX;
			this.PictureBox1.Location = new System.Drawing.Point(33, 6);
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new System.Drawing.Size(116, 78);
			this.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
			this.PictureBox1.TabIndex = 0;
			this.PictureBox1.TabStop = false;
			// 
			// TabControl1
			// 
			this.TabControl1.Controls.Add(this.TabPage1);
			this.TabControl1.Controls.Add(this.TabPage2);
			this.TabControl1.Controls.Add(this.TabPage5);
			this.TabControl1.Controls.Add(this.TabPage11);
			this.TabControl1.Controls.Add(this.TabPage12);
			this.TabControl1.Controls.Add(this.TabPage14);
			this.TabControl1.Controls.Add(this.TabPage10);
			this.TabControl1.Controls.Add(this.TabPageH);
			this.TabControl1.Controls.Add(this.TabPage13);
			this.TabControl1.Controls.Add(this.TabPage3);
			this.TabControl1.Controls.Add(this.TabPage4);
			this.TabControl1.Controls.Add(this.TabPage6);
			this.TabControl1.Controls.Add(this.TabPage7);
			this.TabControl1.Controls.Add(this.TabPage8);
			this.TabControl1.Controls.Add(this.TabPage15);
			this.TabControl1.Controls.Add(this.TabPage9);
			this.TabControl1.Location = new System.Drawing.Point(-1, 9);
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.SelectedIndex = 0;
			this.TabControl1.Size = new System.Drawing.Size(759, 656);
			this.TabControl1.TabIndex = 3;
			// 
			// TabPage1
			// 
			this.TabPage1.Controls.Add(this.p_about);
			this.TabPage1.Location = new System.Drawing.Point(4, 22);
			this.TabPage1.Name = "TabPage1";
			this.TabPage1.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage1.Size = new System.Drawing.Size(751, 630);
			this.TabPage1.TabIndex = 0;
			this.TabPage1.Text = "TabPage1";
			this.TabPage1.UseVisualStyleBackColor = true;
			// 
			// p_about
			// 
			this.p_about.Controls.Add(this.GuiderCtl1);
			this.p_about.Controls.Add(this.TextBox5);
			this.p_about.Controls.Add(this.TextBox4);
			this.p_about.Controls.Add(this.GroupBox1);
			this.p_about.Controls.Add(this.Button1);
			this.p_about.Controls.Add(this.Label5);
			this.p_about.Controls.Add(this.Label4);
			this.p_about.Controls.Add(this.lbl);
			this.p_about.Location = new System.Drawing.Point(3, 8);
			this.p_about.Name = "p_about";
			this.p_about.Size = new System.Drawing.Size(717, 569);
			this.p_about.TabIndex = 3;
			// 
			// TextBox5
			// 
			this.TextBox5.BackColor = System.Drawing.Color.White;
			this.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox5.Location = new System.Drawing.Point(32, 67);
			this.TextBox5.Multiline = true;
			this.TextBox5.Name = "TextBox5";
			this.TextBox5.ReadOnly = true;
			this.TextBox5.Size = new System.Drawing.Size(417, 19);
			this.TextBox5.TabIndex = 30;
			this.TextBox5.Text = "针对数据查询和报表统计的数据处理需求，在Excel中开发的小工具集合";
			// 
			// TextBox4
			// 
			this.TextBox4.BackColor = System.Drawing.Color.White;
			this.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox4.Location = new System.Drawing.Point(90, 93);
			this.TextBox4.Multiline = true;
			this.TextBox4.Name = "TextBox4";
			this.TextBox4.ReadOnly = true;
			this.TextBox4.Size = new System.Drawing.Size(381, 49);
			this.TextBox4.TabIndex = 29;
			this.TextBox4.Text = "1、插件功能齐全，行业性质典型；\r\n2、提前了解插件功能及使用方法，会下单的窗口也能够很快掌握；\r\n3、安装一次，团队共享使用。";
			// 
			// GroupBox1
			// 
			this.GroupBox1.Controls.Add(this.PictureBox2);
			this.GroupBox1.Location = new System.Drawing.Point(35, 182);
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Size = new System.Drawing.Size(618, 377);
			this.GroupBox1.TabIndex = 26;
			this.GroupBox1.TabStop = false;
			// 
			// PictureBox2
			// 
			this.PictureBox2.Image = ImageTable.kt;
			this.PictureBox2.Location = new System.Drawing.Point(8, 12);
			this.PictureBox2.Name = "PictureBox2";
			this.PictureBox2.Size = new System.Drawing.Size(602, 357);
			this.PictureBox2.TabIndex = 26;
			this.PictureBox2.TabStop = false;
			// 
			// Button1
			// 
			this.Button1.Image = ImageTable.SK;
			this.Button1.Location = new System.Drawing.Point(562, 70);
			this.Button1.Name = "Button1";
			this.Button1.Size = new System.Drawing.Size(91, 59);
			this.Button1.TabIndex = 22;
			this.Button1.Text = "VIP下载";
			this.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button1.UseVisualStyleBackColor = true;
			// 
			// Label5
			// 
			this.Label5.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label5.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label5.ForeColor = System.Drawing.Color.DimGray;
			this.Label5.Location = new System.Drawing.Point(20, 152);
			this.Label5.Name = "Label5";
			this.Label5.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label5.Size = new System.Drawing.Size(657, 27);
			this.Label5.TabIndex = 14;
			this.Label5.Text = "作者信息";
			this.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label4
			// 
			this.Label4.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label4.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label4.ForeColor = System.Drawing.Color.DimGray;
			this.Label4.Location = new System.Drawing.Point(20, 28);
			this.Label4.Name = "Label4";
			this.Label4.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label4.Size = new System.Drawing.Size(657, 27);
			this.Label4.TabIndex = 13;
			this.Label4.Text = "简介";
			this.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// lbl
			// 
			this.lbl.AutoSize = true;
			this.lbl.Location = new System.Drawing.Point(42, 231);
			this.lbl.Name = "lbl";
			this.lbl.Size = new System.Drawing.Size(0, 12);
			this.lbl.TabIndex = 7;
			// 
			// TabPage2
			// 
			this.TabPage2.Controls.Add(this.Panel2);
			this.TabPage2.Location = new System.Drawing.Point(4, 22);
			this.TabPage2.Name = "TabPage2";
			this.TabPage2.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage2.Size = new System.Drawing.Size(751, 630);
			this.TabPage2.TabIndex = 1;
			this.TabPage2.Text = "TabPage2";
			this.TabPage2.UseVisualStyleBackColor = true;
			// 
			// Panel2
			// 
			this.Panel2.Controls.Add(this.GuiderCtl2);
			this.Panel2.Controls.Add(this.GroupBox2);
			this.Panel2.Controls.Add(this.TextBox6);
			this.Panel2.Controls.Add(this.TextBox7);
			this.Panel2.Controls.Add(this.Button2);
			this.Panel2.Controls.Add(this.Label1);
			this.Panel2.Controls.Add(this.Label2);
			this.Panel2.Controls.Add(this.Label3);
			this.Panel2.Location = new System.Drawing.Point(3, 8);
			this.Panel2.Name = "Panel2";
			this.Panel2.Size = new System.Drawing.Size(715, 579);
			this.Panel2.TabIndex = 4;
			// 
			// GroupBox2
			// 
			this.GroupBox2.Controls.Add(this.PictureBox3);
			this.GroupBox2.Location = new System.Drawing.Point(35, 182);
			this.GroupBox2.Name = "GroupBox2";
			this.GroupBox2.Size = new System.Drawing.Size(618, 377);
			this.GroupBox2.TabIndex = 27;
			this.GroupBox2.TabStop = false;
			// 
			// PictureBox3
			// 
			this.PictureBox3.Image = ImageTable.t50;
			this.PictureBox3.Location = new System.Drawing.Point(8, 12);
			this.PictureBox3.Name = "PictureBox3";
			this.PictureBox3.Size = new System.Drawing.Size(602, 357);
			this.PictureBox3.TabIndex = 26;
			this.PictureBox3.TabStop = false;
			// 
			// TextBox6
			// 
			this.TextBox6.BackColor = System.Drawing.Color.White;
			this.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox6.Location = new System.Drawing.Point(90, 93);
			this.TextBox6.Multiline = true;
			this.TextBox6.Name = "TextBox6";
			this.TextBox6.ReadOnly = true;
			this.TextBox6.Size = new System.Drawing.Size(419, 49);
			this.TextBox6.TabIndex = 24;
			this.TextBox6.Text = "1、插件功能齐全，行业性质典型；\r\n2、提前了解插件功能及使用方法，会下单的窗口也能够很快掌握；\r\n3、安装一次，团队共享使用。";
			// 
			// TextBox7
			// 
			this.TextBox7.BackColor = System.Drawing.Color.White;
			this.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox7.Location = new System.Drawing.Point(32, 67);
			this.TextBox7.Multiline = true;
			this.TextBox7.Name = "TextBox7";
			this.TextBox7.ReadOnly = true;
			this.TextBox7.Size = new System.Drawing.Size(477, 27);
			this.TextBox7.TabIndex = 23;
			this.TextBox7.Text = "针对行业数据批量更新的功能集合，简化数据合并操作步骤。";
			// 
			// Button2
			// 
			this.Button2.Image = ImageTable.SK;
			this.Button2.Location = new System.Drawing.Point(562, 70);
			this.Button2.Name = "Button2";
			this.Button2.Size = new System.Drawing.Size(91, 59);
			this.Button2.TabIndex = 22;
			this.Button2.Text = "VIP下载";
			this.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button2.UseVisualStyleBackColor = true;
			// 
			// Label1
			// 
			this.Label1.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label1.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label1.ForeColor = System.Drawing.Color.DimGray;
			this.Label1.Location = new System.Drawing.Point(20, 152);
			this.Label1.Name = "Label1";
			this.Label1.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label1.Size = new System.Drawing.Size(657, 27);
			this.Label1.TabIndex = 14;
			this.Label1.Text = "作者信息";
			this.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label2
			// 
			this.Label2.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label2.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label2.ForeColor = System.Drawing.Color.DimGray;
			this.Label2.Location = new System.Drawing.Point(20, 28);
			this.Label2.Name = "Label2";
			this.Label2.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label2.Size = new System.Drawing.Size(657, 27);
			this.Label2.TabIndex = 13;
			this.Label2.Text = "简介";
			this.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label3
			// 
			this.Label3.AutoSize = true;
			this.Label3.Location = new System.Drawing.Point(42, 231);
			this.Label3.Name = "Label3";
			this.Label3.Size = new System.Drawing.Size(0, 12);
			this.Label3.TabIndex = 7;
			// 
			// TabPage5
			// 
			this.TabPage5.Controls.Add(this.Panel5);
			this.TabPage5.Location = new System.Drawing.Point(4, 22);
			this.TabPage5.Name = "TabPage5";
			this.TabPage5.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage5.Size = new System.Drawing.Size(751, 630);
			this.TabPage5.TabIndex = 11;
			this.TabPage5.Text = "TabPage5";
			this.TabPage5.UseVisualStyleBackColor = true;
			// 
			// Panel5
			// 
			this.Panel5.Controls.Add(this.GuiderCtl3);
			this.Panel5.Controls.Add(this.GroupBox6);
			this.Panel5.Controls.Add(this.TextBox9);
			this.Panel5.Controls.Add(this.TextBox10);
			this.Panel5.Controls.Add(this.Button5);
			this.Panel5.Controls.Add(this.Label12);
			this.Panel5.Controls.Add(this.Label13);
			this.Panel5.Controls.Add(this.Label14);
			this.Panel5.Location = new System.Drawing.Point(3, 7);
			this.Panel5.Name = "Panel5";
			this.Panel5.Size = new System.Drawing.Size(715, 593);
			this.Panel5.TabIndex = 7;
			// 
			// GroupBox6
			// 
			this.GroupBox6.Controls.Add(this.PictureBox6);
			this.GroupBox6.Location = new System.Drawing.Point(35, 181);
			this.GroupBox6.Name = "GroupBox6";
			this.GroupBox6.Size = new System.Drawing.Size(618, 380);
			this.GroupBox6.TabIndex = 30;
			this.GroupBox6.TabStop = false;
			// 
			// PictureBox6
			// 
			this.PictureBox6.Image = ImageTable.z1;
			this.PictureBox6.Location = new System.Drawing.Point(8, 11);
			this.PictureBox6.Name = "PictureBox6";
			this.PictureBox6.Size = new System.Drawing.Size(602, 364);
			this.PictureBox6.TabIndex = 26;
			this.PictureBox6.TabStop = false;
			// 
			// TextBox9
			// 
			this.TextBox9.BackColor = System.Drawing.Color.White;
			this.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox9.Location = new System.Drawing.Point(90, 93);
			this.TextBox9.Multiline = true;
			this.TextBox9.Name = "TextBox9";
			this.TextBox9.ReadOnly = true;
			this.TextBox9.Size = new System.Drawing.Size(419, 49);
			this.TextBox9.TabIndex = 24;
			this.TextBox9.Text = "1、插件功能齐全，行业性质典型；\r\n2、提前了解插件功能及使用方法，会下单的窗口也能够很快掌握；\r\n3、安装一次，团队共享使用。";
			// 
			// TextBox10
			// 
			this.TextBox10.BackColor = System.Drawing.Color.White;
			this.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox10.Location = new System.Drawing.Point(32, 67);
			this.TextBox10.Multiline = true;
			this.TextBox10.Name = "TextBox10";
			this.TextBox10.ReadOnly = true;
			this.TextBox10.Size = new System.Drawing.Size(477, 27);
			this.TextBox10.TabIndex = 23;
			this.TextBox10.Text = "针对行业数据自动化下发的功能集合，简化数据取数、合并操作步骤。";
			// 
			// Button5
			// 
			this.Button5.Image = ImageTable.SK;
			this.Button5.Location = new System.Drawing.Point(562, 70);
			this.Button5.Name = "Button5";
			this.Button5.Size = new System.Drawing.Size(91, 59);
			this.Button5.TabIndex = 22;
			this.Button5.Text = "VIP下载";
			this.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button5.UseVisualStyleBackColor = true;
			// 
			// Label12
			// 
			this.Label12.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label12.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label12.ForeColor = System.Drawing.Color.DimGray;
			this.Label12.Location = new System.Drawing.Point(20, 152);
			this.Label12.Name = "Label12";
			this.Label12.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label12.Size = new System.Drawing.Size(657, 27);
			this.Label12.TabIndex = 14;
			this.Label12.Text = "作者信息";
			this.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label13
			// 
			this.Label13.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label13.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label13.ForeColor = System.Drawing.Color.DimGray;
			this.Label13.Location = new System.Drawing.Point(20, 28);
			this.Label13.Name = "Label13";
			this.Label13.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label13.Size = new System.Drawing.Size(657, 27);
			this.Label13.TabIndex = 13;
			this.Label13.Text = "简介";
			this.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label14
			// 
			this.Label14.AutoSize = true;
			this.Label14.Location = new System.Drawing.Point(42, 231);
			this.Label14.Name = "Label14";
			this.Label14.Size = new System.Drawing.Size(0, 12);
			this.Label14.TabIndex = 7;
			// 
			// TabPage11
			// 
			this.TabPage11.Controls.Add(this.Panel12);
			this.TabPage11.Location = new System.Drawing.Point(4, 22);
			this.TabPage11.Name = "TabPage11";
			this.TabPage11.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage11.Size = new System.Drawing.Size(751, 630);
			this.TabPage11.TabIndex = 12;
			this.TabPage11.Text = "TabPage11";
			this.TabPage11.UseVisualStyleBackColor = true;
			// 
			// Panel12
			// 
			this.Panel12.Controls.Add(this.GuiderCtl4);
			this.Panel12.Controls.Add(this.GroupBox10);
			this.Panel12.Controls.Add(this.TextBox28);
			this.Panel12.Controls.Add(this.TextBox29);
			this.Panel12.Controls.Add(this.Button13);
			this.Panel12.Controls.Add(this.Label35);
			this.Panel12.Controls.Add(this.Label36);
			this.Panel12.Controls.Add(this.Label37);
			this.Panel12.Location = new System.Drawing.Point(3, 7);
			this.Panel12.Name = "Panel12";
			this.Panel12.Size = new System.Drawing.Size(715, 593);
			this.Panel12.TabIndex = 7;
			// 
			// GroupBox10
			// 
			this.GroupBox10.Controls.Add(this.PictureBox11);
			this.GroupBox10.Location = new System.Drawing.Point(35, 182);
			this.GroupBox10.Name = "GroupBox10";
			this.GroupBox10.Size = new System.Drawing.Size(618, 377);
			this.GroupBox10.TabIndex = 30;
			this.GroupBox10.TabStop = false;
			// 
			// PictureBox11
			// 
			this.PictureBox11.Image = ImageTable.t45;
			this.PictureBox11.Location = new System.Drawing.Point(8, 12);
			this.PictureBox11.Name = "PictureBox11";
			this.PictureBox11.Size = new System.Drawing.Size(602, 365);
			this.PictureBox11.TabIndex = 26;
			this.PictureBox11.TabStop = false;
			// 
			// TextBox28
			// 
			this.TextBox28.BackColor = System.Drawing.Color.White;
			this.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox28.Location = new System.Drawing.Point(90, 93);
			this.TextBox28.Multiline = true;
			this.TextBox28.Name = "TextBox28";
			this.TextBox28.ReadOnly = true;
			this.TextBox28.Size = new System.Drawing.Size(419, 49);
			this.TextBox28.TabIndex = 24;
			this.TextBox28.Text = "1、插件功能齐全，行业性质典型；\r\n2、提前了解插件功能及使用方法，会下单的窗口也能够很快掌握；\r\n3、安装一次，团队共享使用。";
			// 
			// TextBox29
			// 
			this.TextBox29.BackColor = System.Drawing.Color.White;
			this.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox29.Location = new System.Drawing.Point(32, 67);
			this.TextBox29.Multiline = true;
			this.TextBox29.Name = "TextBox29";
			this.TextBox29.ReadOnly = true;
			this.TextBox29.Size = new System.Drawing.Size(477, 27);
			this.TextBox29.TabIndex = 23;
			this.TextBox29.Text = "针对行业数据定时自动化的功能集合，简化数据房子提取步骤。";
			// 
			// Button13
			// 
			this.Button13.Image = ImageTable.SK;
			this.Button13.Location = new System.Drawing.Point(562, 70);
			this.Button13.Name = "Button13";
			this.Button13.Size = new System.Drawing.Size(91, 59);
			this.Button13.TabIndex = 22;
			this.Button13.Text = "VIP下载";
			this.Button13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button13.UseVisualStyleBackColor = true;
			// 
			// Label35
			// 
			this.Label35.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label35.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label35.ForeColor = System.Drawing.Color.DimGray;
			this.Label35.Location = new System.Drawing.Point(20, 152);
			this.Label35.Name = "Label35";
			this.Label35.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label35.Size = new System.Drawing.Size(657, 27);
			this.Label35.TabIndex = 14;
			this.Label35.Text = "作者信息";
			this.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label36
			// 
			this.Label36.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label36.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label36.ForeColor = System.Drawing.Color.DimGray;
			this.Label36.Location = new System.Drawing.Point(20, 28);
			this.Label36.Name = "Label36";
			this.Label36.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label36.Size = new System.Drawing.Size(657, 27);
			this.Label36.TabIndex = 13;
			this.Label36.Text = "简介";
			this.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label37
			// 
			this.Label37.AutoSize = true;
			this.Label37.Location = new System.Drawing.Point(42, 231);
			this.Label37.Name = "Label37";
			this.Label37.Size = new System.Drawing.Size(0, 12);
			this.Label37.TabIndex = 7;
			// 
			// TabPage12
			// 
			this.TabPage12.Controls.Add(this.Panel13);
			this.TabPage12.Location = new System.Drawing.Point(4, 22);
			this.TabPage12.Name = "TabPage12";
			this.TabPage12.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage12.Size = new System.Drawing.Size(751, 630);
			this.TabPage12.TabIndex = 13;
			this.TabPage12.Text = "TabPage12";
			this.TabPage12.UseVisualStyleBackColor = true;
			// 
			// Panel13
			// 
			this.Panel13.Controls.Add(this.GuiderCtl5);
			this.Panel13.Controls.Add(this.GroupBox11);
			this.Panel13.Controls.Add(this.TextBox30);
			this.Panel13.Controls.Add(this.TextBox31);
			this.Panel13.Controls.Add(this.Button14);
			this.Panel13.Controls.Add(this.Label38);
			this.Panel13.Controls.Add(this.Label39);
			this.Panel13.Controls.Add(this.Label40);
			this.Panel13.Location = new System.Drawing.Point(3, 7);
			this.Panel13.Name = "Panel13";
			this.Panel13.Size = new System.Drawing.Size(715, 593);
			this.Panel13.TabIndex = 7;
			// 
			// GroupBox11
			// 
			this.GroupBox11.Controls.Add(this.PictureBox12);
			this.GroupBox11.Location = new System.Drawing.Point(35, 182);
			this.GroupBox11.Name = "GroupBox11";
			this.GroupBox11.Size = new System.Drawing.Size(618, 377);
			this.GroupBox11.TabIndex = 30;
			this.GroupBox11.TabStop = false;
			// 
			// PictureBox12
			// 
			this.PictureBox12.Image = ImageTable.t46;
			this.PictureBox12.Location = new System.Drawing.Point(8, 12);
			this.PictureBox12.Name = "PictureBox12";
			this.PictureBox12.Size = new System.Drawing.Size(602, 357);
			this.PictureBox12.TabIndex = 26;
			this.PictureBox12.TabStop = false;
			// 
			// TextBox30
			// 
			this.TextBox30.BackColor = System.Drawing.Color.White;
			this.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox30.Location = new System.Drawing.Point(90, 93);
			this.TextBox30.Multiline = true;
			this.TextBox30.Name = "TextBox30";
			this.TextBox30.ReadOnly = true;
			this.TextBox30.Size = new System.Drawing.Size(419, 49);
			this.TextBox30.TabIndex = 24;
			this.TextBox30.Text = "1、插件功能齐全，行业性质典型；\r\n2、提前了解插件功能及使用方法，会下单的窗口也能够很快掌握；\r\n3、安装一次，团队共享使用。";
			// 
			// TextBox31
			// 
			this.TextBox31.BackColor = System.Drawing.Color.White;
			this.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox31.Location = new System.Drawing.Point(32, 67);
			this.TextBox31.Multiline = true;
			this.TextBox31.Name = "TextBox31";
			this.TextBox31.ReadOnly = true;
			this.TextBox31.Size = new System.Drawing.Size(477, 20);
			this.TextBox31.TabIndex = 23;
			this.TextBox31.Text = "针对文件转换提供快速便捷的功能集合，简化转换操作步骤。";
			// 
			// Button14
			// 
			this.Button14.Image = ImageTable.SK;
			this.Button14.Location = new System.Drawing.Point(562, 70);
			this.Button14.Name = "Button14";
			this.Button14.Size = new System.Drawing.Size(91, 59);
			this.Button14.TabIndex = 22;
			this.Button14.Text = "VIP下载";
			this.Button14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button14.UseVisualStyleBackColor = true;
			// 
			// Label38
			// 
			this.Label38.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label38.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label38.ForeColor = System.Drawing.Color.DimGray;
			this.Label38.Location = new System.Drawing.Point(20, 152);
			this.Label38.Name = "Label38";
			this.Label38.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label38.Size = new System.Drawing.Size(657, 27);
			this.Label38.TabIndex = 14;
			this.Label38.Text = "作者信息";
			this.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label39
			// 
			this.Label39.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label39.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label39.ForeColor = System.Drawing.Color.DimGray;
			this.Label39.Location = new System.Drawing.Point(20, 28);
			this.Label39.Name = "Label39";
			this.Label39.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label39.Size = new System.Drawing.Size(657, 27);
			this.Label39.TabIndex = 13;
			this.Label39.Text = "简介";
			this.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label40
			// 
			this.Label40.AutoSize = true;
			this.Label40.Location = new System.Drawing.Point(42, 231);
			this.Label40.Name = "Label40";
			this.Label40.Size = new System.Drawing.Size(0, 12);
			this.Label40.TabIndex = 7;
			// 
			// TabPage14
			// 
			this.TabPage14.Controls.Add(this.Panel15);
			this.TabPage14.Location = new System.Drawing.Point(4, 22);
			this.TabPage14.Name = "TabPage14";
			this.TabPage14.Size = new System.Drawing.Size(751, 630);
			this.TabPage14.TabIndex = 15;
			this.TabPage14.Text = "TabPage14";
			this.TabPage14.UseVisualStyleBackColor = true;
			// 
			// Panel15
			// 
			this.Panel15.Controls.Add(this.GuiderCtl6);
			this.Panel15.Controls.Add(this.GroupBox13);
			this.Panel15.Controls.Add(this.TextBox34);
			this.Panel15.Controls.Add(this.TextBox35);
			this.Panel15.Controls.Add(this.Button16);
			this.Panel15.Controls.Add(this.Label44);
			this.Panel15.Controls.Add(this.Label45);
			this.Panel15.Controls.Add(this.Label46);
			this.Panel15.Location = new System.Drawing.Point(3, 7);
			this.Panel15.Name = "Panel15";
			this.Panel15.Size = new System.Drawing.Size(715, 593);
			this.Panel15.TabIndex = 8;
			// 
			// GroupBox13
			// 
			this.GroupBox13.Controls.Add(this.PictureBox14);
			this.GroupBox13.Location = new System.Drawing.Point(35, 182);
			this.GroupBox13.Name = "GroupBox13";
			this.GroupBox13.Size = new System.Drawing.Size(618, 377);
			this.GroupBox13.TabIndex = 30;
			this.GroupBox13.TabStop = false;
			// 
			// PictureBox14
			// 
			this.PictureBox14.Image = ImageTable.x1;
			this.PictureBox14.Location = new System.Drawing.Point(8, 12);
			this.PictureBox14.Name = "PictureBox14";
			this.PictureBox14.Size = new System.Drawing.Size(602, 357);
			this.PictureBox14.TabIndex = 26;
			this.PictureBox14.TabStop = false;
			// 
			// TextBox34
			// 
			this.TextBox34.BackColor = System.Drawing.Color.White;
			this.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox34.Location = new System.Drawing.Point(90, 93);
			this.TextBox34.Multiline = true;
			this.TextBox34.Name = "TextBox34";
			this.TextBox34.ReadOnly = true;
			this.TextBox34.Size = new System.Drawing.Size(419, 49);
			this.TextBox34.TabIndex = 24;
			this.TextBox34.Text = "1、插件功能齐全，行业性质典型；\r\n2、提前了解插件功能及使用方法，会下单的窗口也能够很快掌握；\r\n3、安装一次，团队共享使用。";
			// 
			// TextBox35
			// 
			this.TextBox35.BackColor = System.Drawing.Color.White;
			this.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox35.Location = new System.Drawing.Point(32, 67);
			this.TextBox35.Multiline = true;
			this.TextBox35.Name = "TextBox35";
			this.TextBox35.ReadOnly = true;
			this.TextBox35.Size = new System.Drawing.Size(477, 27);
			this.TextBox35.TabIndex = 23;
			this.TextBox35.Text = "针对通讯录生产相关业务的功能集合。";
			// 
			// Button16
			// 
			this.Button16.Image = ImageTable.SK;
			this.Button16.Location = new System.Drawing.Point(562, 70);
			this.Button16.Name = "Button16";
			this.Button16.Size = new System.Drawing.Size(91, 59);
			this.Button16.TabIndex = 22;
			this.Button16.Text = "VIP下载";
			this.Button16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button16.UseVisualStyleBackColor = true;
			// 
			// Label44
			// 
			this.Label44.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label44.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label44.ForeColor = System.Drawing.Color.DimGray;
			this.Label44.Location = new System.Drawing.Point(20, 152);
			this.Label44.Name = "Label44";
			this.Label44.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label44.Size = new System.Drawing.Size(657, 27);
			this.Label44.TabIndex = 14;
			this.Label44.Text = "作者信息";
			this.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label45
			// 
			this.Label45.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label45.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label45.ForeColor = System.Drawing.Color.DimGray;
			this.Label45.Location = new System.Drawing.Point(20, 28);
			this.Label45.Name = "Label45";
			this.Label45.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label45.Size = new System.Drawing.Size(657, 27);
			this.Label45.TabIndex = 13;
			this.Label45.Text = "简介";
			this.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label46
			// 
			this.Label46.AutoSize = true;
			this.Label46.Location = new System.Drawing.Point(42, 231);
			this.Label46.Name = "Label46";
			this.Label46.Size = new System.Drawing.Size(0, 12);
			this.Label46.TabIndex = 7;
			// 
			// TabPage10
			// 
			this.TabPage10.Controls.Add(this.Panel11);
			this.TabPage10.Location = new System.Drawing.Point(4, 22);
			this.TabPage10.Name = "TabPage10";
			this.TabPage10.Size = new System.Drawing.Size(751, 630);
			this.TabPage10.TabIndex = 17;
			this.TabPage10.Text = "TabPage10";
			this.TabPage10.UseVisualStyleBackColor = true;
			// 
			// Panel11
			// 
			this.Panel11.Controls.Add(this.GuiderCtl15);
			this.Panel11.Controls.Add(this.GroupBox9);
			this.Panel11.Controls.Add(this.TextBox26);
			this.Panel11.Controls.Add(this.TextBox27);
			this.Panel11.Controls.Add(this.Button11);
			this.Panel11.Controls.Add(this.Label30);
			this.Panel11.Controls.Add(this.Label32);
			this.Panel11.Controls.Add(this.Label33);
			this.Panel11.Location = new System.Drawing.Point(3, 7);
			this.Panel11.Name = "Panel11";
			this.Panel11.Size = new System.Drawing.Size(715, 593);
			this.Panel11.TabIndex = 9;
			// 
			// GroupBox9
			// 
			this.GroupBox9.Controls.Add(this.PictureBox10);
			this.GroupBox9.Location = new System.Drawing.Point(35, 182);
			this.GroupBox9.Name = "GroupBox9";
			this.GroupBox9.Size = new System.Drawing.Size(618, 377);
			this.GroupBox9.TabIndex = 30;
			this.GroupBox9.TabStop = false;
			// 
			// PictureBox10
			// 
			this.PictureBox10.Image = ImageTable.t44;
			this.PictureBox10.Location = new System.Drawing.Point(8, 12);
			this.PictureBox10.Name = "PictureBox10";
			this.PictureBox10.Size = new System.Drawing.Size(602, 363);
			this.PictureBox10.TabIndex = 26;
			this.PictureBox10.TabStop = false;
			// 
			// TextBox26
			// 
			this.TextBox26.BackColor = System.Drawing.Color.White;
			this.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox26.Location = new System.Drawing.Point(90, 93);
			this.TextBox26.Multiline = true;
			this.TextBox26.Name = "TextBox26";
			this.TextBox26.ReadOnly = true;
			this.TextBox26.Size = new System.Drawing.Size(419, 49);
			this.TextBox26.TabIndex = 24;
			this.TextBox26.Text = "1、插件功能齐全，行业性质典型；\r\n2、提前了解插件功能及使用方法，会下单的窗口也能够很快掌握；\r\n3、安装一次，团队共享使用。";
			// 
			// TextBox27
			// 
			this.TextBox27.BackColor = System.Drawing.Color.White;
			this.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox27.Location = new System.Drawing.Point(32, 67);
			this.TextBox27.Multiline = true;
			this.TextBox27.Name = "TextBox27";
			this.TextBox27.ReadOnly = true;
			this.TextBox27.Size = new System.Drawing.Size(477, 27);
			this.TextBox27.TabIndex = 23;
			this.TextBox27.Text = "针对办公数据清理的功能集合。";
			// 
			// Button11
			// 
			this.Button11.Image = ImageTable.SK;
			this.Button11.Location = new System.Drawing.Point(562, 70);
			this.Button11.Name = "Button11";
			this.Button11.Size = new System.Drawing.Size(91, 59);
			this.Button11.TabIndex = 22;
			this.Button11.Text = "VIP下载";
			this.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button11.UseVisualStyleBackColor = true;
			// 
			// Label30
			// 
			this.Label30.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label30.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label30.ForeColor = System.Drawing.Color.DimGray;
			this.Label30.Location = new System.Drawing.Point(20, 152);
			this.Label30.Name = "Label30";
			this.Label30.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label30.Size = new System.Drawing.Size(657, 27);
			this.Label30.TabIndex = 14;
			this.Label30.Text = "作者信息";
			this.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label32
			// 
			this.Label32.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label32.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label32.ForeColor = System.Drawing.Color.DimGray;
			this.Label32.Location = new System.Drawing.Point(20, 28);
			this.Label32.Name = "Label32";
			this.Label32.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label32.Size = new System.Drawing.Size(657, 27);
			this.Label32.TabIndex = 13;
			this.Label32.Text = "简介";
			this.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label33
			// 
			this.Label33.AutoSize = true;
			this.Label33.Location = new System.Drawing.Point(42, 231);
			this.Label33.Name = "Label33";
			this.Label33.Size = new System.Drawing.Size(0, 12);
			this.Label33.TabIndex = 7;
			// 
			// TabPageH
			// 
			this.TabPageH.Controls.Add(this.Panel9);
			this.TabPageH.Location = new System.Drawing.Point(4, 22);
			this.TabPageH.Name = "TabPageH";
			this.TabPageH.Size = new System.Drawing.Size(751, 630);
			this.TabPageH.TabIndex = 8;
			this.TabPageH.Text = "TabPageH";
			this.TabPageH.UseVisualStyleBackColor = true;
			// 
			// Panel9
			// 
			this.Panel9.Controls.Add(this.GuiderCtl7);
			this.Panel9.Controls.Add(this.GroupBox3);
			this.Panel9.Controls.Add(this.TextBox17);
			this.Panel9.Controls.Add(this.TextBox18);
			this.Panel9.Controls.Add(this.Button8);
			this.Panel9.Controls.Add(this.Label24);
			this.Panel9.Controls.Add(this.Label25);
			this.Panel9.Controls.Add(this.Label26);
			this.Panel9.Location = new System.Drawing.Point(3, 8);
			this.Panel9.Name = "Panel9";
			this.Panel9.Size = new System.Drawing.Size(715, 564);
			this.Panel9.TabIndex = 5;
			// 
			// GroupBox3
			// 
			this.GroupBox3.Controls.Add(this.PictureBox9);
			this.GroupBox3.Location = new System.Drawing.Point(35, 182);
			this.GroupBox3.Name = "GroupBox3";
			this.GroupBox3.Size = new System.Drawing.Size(618, 377);
			this.GroupBox3.TabIndex = 28;
			this.GroupBox3.TabStop = false;
			// 
			// PictureBox9
			// 
			this.PictureBox9.Image = ImageTable.h1;
			this.PictureBox9.Location = new System.Drawing.Point(8, 12);
			this.PictureBox9.Name = "PictureBox9";
			this.PictureBox9.Size = new System.Drawing.Size(602, 357);
			this.PictureBox9.TabIndex = 26;
			this.PictureBox9.TabStop = false;
			// 
			// TextBox17
			// 
			this.TextBox17.BackColor = System.Drawing.Color.White;
			this.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox17.Location = new System.Drawing.Point(90, 93);
			this.TextBox17.Multiline = true;
			this.TextBox17.Name = "TextBox17";
			this.TextBox17.ReadOnly = true;
			this.TextBox17.Size = new System.Drawing.Size(435, 49);
			this.TextBox17.TabIndex = 24;
			this.TextBox17.Text = "1、插件功能全面，一站式完成印花相关业务数据统计需求；\r\n2、提前了解插件功能及使用方法，下单窗口也能快速掌握；\r\n3、安装一次，共享使用。";
			// 
			// TextBox18
			// 
			this.TextBox18.BackColor = System.Drawing.Color.White;
			this.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox18.Location = new System.Drawing.Point(32, 67);
			this.TextBox18.Multiline = true;
			this.TextBox18.Name = "TextBox18";
			this.TextBox18.ReadOnly = true;
			this.TextBox18.Size = new System.Drawing.Size(524, 27);
			this.TextBox18.TabIndex = 23;
			this.TextBox18.Text = "辅助各种规格尺寸印花，厂牌商标的产品汇总、整理、统计的功能集合。";
			// 
			// Button8
			// 
			this.Button8.Image = ImageTable.SK;
			this.Button8.Location = new System.Drawing.Point(562, 70);
			this.Button8.Name = "Button8";
			this.Button8.Size = new System.Drawing.Size(91, 59);
			this.Button8.TabIndex = 22;
			this.Button8.Text = "VIP下载";
			this.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button8.UseVisualStyleBackColor = true;
			// 
			// Label24
			// 
			this.Label24.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label24.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label24.ForeColor = System.Drawing.Color.DimGray;
			this.Label24.Location = new System.Drawing.Point(20, 152);
			this.Label24.Name = "Label24";
			this.Label24.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label24.Size = new System.Drawing.Size(657, 27);
			this.Label24.TabIndex = 14;
			this.Label24.Text = "作者信息";
			this.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label25
			// 
			this.Label25.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label25.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label25.ForeColor = System.Drawing.Color.DimGray;
			this.Label25.Location = new System.Drawing.Point(20, 28);
			this.Label25.Name = "Label25";
			this.Label25.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label25.Size = new System.Drawing.Size(657, 27);
			this.Label25.TabIndex = 13;
			this.Label25.Text = "简介";
			this.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label26
			// 
			this.Label26.AutoSize = true;
			this.Label26.Location = new System.Drawing.Point(42, 231);
			this.Label26.Name = "Label26";
			this.Label26.Size = new System.Drawing.Size(0, 12);
			this.Label26.TabIndex = 7;
			// 
			// TabPage13
			// 
			this.TabPage13.Controls.Add(this.Panel14);
			this.TabPage13.Location = new System.Drawing.Point(4, 22);
			this.TabPage13.Name = "TabPage13";
			this.TabPage13.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage13.Size = new System.Drawing.Size(751, 630);
			this.TabPage13.TabIndex = 14;
			this.TabPage13.Text = "TabPage13";
			this.TabPage13.UseVisualStyleBackColor = true;
			// 
			// Panel14
			// 
			this.Panel14.Controls.Add(this.GuiderCtl8);
			this.Panel14.Controls.Add(this.GroupBox12);
			this.Panel14.Controls.Add(this.TextBox32);
			this.Panel14.Controls.Add(this.TextBox33);
			this.Panel14.Controls.Add(this.Button15);
			this.Panel14.Controls.Add(this.Label41);
			this.Panel14.Controls.Add(this.Label42);
			this.Panel14.Controls.Add(this.Label43);
			this.Panel14.Location = new System.Drawing.Point(3, 8);
			this.Panel14.Name = "Panel14";
			this.Panel14.Size = new System.Drawing.Size(715, 593);
			this.Panel14.TabIndex = 7;
			// 
			// GroupBox12
			// 
			this.GroupBox12.Controls.Add(this.PictureBox13);
			this.GroupBox12.Location = new System.Drawing.Point(35, 182);
			this.GroupBox12.Name = "GroupBox12";
			this.GroupBox12.Size = new System.Drawing.Size(618, 377);
			this.GroupBox12.TabIndex = 30;
			this.GroupBox12.TabStop = false;
			// 
			// PictureBox13
			// 
			this.PictureBox13.Image = ImageTable.h2;
			this.PictureBox13.Location = new System.Drawing.Point(8, 12);
			this.PictureBox13.Name = "PictureBox13";
			this.PictureBox13.Size = new System.Drawing.Size(602, 357);
			this.PictureBox13.TabIndex = 26;
			this.PictureBox13.TabStop = false;
			// 
			// TextBox32
			// 
			this.TextBox32.BackColor = System.Drawing.Color.White;
			this.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox32.Location = new System.Drawing.Point(90, 93);
			this.TextBox32.Multiline = true;
			this.TextBox32.Name = "TextBox32";
			this.TextBox32.ReadOnly = true;
			this.TextBox32.Size = new System.Drawing.Size(432, 49);
			this.TextBox32.TabIndex = 24;
			this.TextBox32.Text = "1、插件功能全面，一站式完成印花相关业务数据统计需求；\r\n2、提前了解插件功能及使用方法，下单窗口也能快速掌握；\r\n3、安装一次，共享使用。";
			// 
			// TextBox33
			// 
			this.TextBox33.BackColor = System.Drawing.Color.White;
			this.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox33.Location = new System.Drawing.Point(32, 67);
			this.TextBox33.Multiline = true;
			this.TextBox33.Name = "TextBox33";
			this.TextBox33.ReadOnly = true;
			this.TextBox33.Size = new System.Drawing.Size(508, 27);
			this.TextBox33.TabIndex = 23;
			this.TextBox33.Text = "用于印花客户订单创建、生产进度安排及出货通知等业务的功能集合。";
			// 
			// Button15
			// 
			this.Button15.Image = ImageTable.SK;
			this.Button15.Location = new System.Drawing.Point(562, 70);
			this.Button15.Name = "Button15";
			this.Button15.Size = new System.Drawing.Size(91, 59);
			this.Button15.TabIndex = 22;
			this.Button15.Text = "VIP下载";
			this.Button15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button15.UseVisualStyleBackColor = true;
			// 
			// Label41
			// 
			this.Label41.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label41.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label41.ForeColor = System.Drawing.Color.DimGray;
			this.Label41.Location = new System.Drawing.Point(20, 152);
			this.Label41.Name = "Label41";
			this.Label41.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label41.Size = new System.Drawing.Size(657, 27);
			this.Label41.TabIndex = 14;
			this.Label41.Text = "作者信息";
			this.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label42
			// 
			this.Label42.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label42.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label42.ForeColor = System.Drawing.Color.DimGray;
			this.Label42.Location = new System.Drawing.Point(20, 28);
			this.Label42.Name = "Label42";
			this.Label42.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label42.Size = new System.Drawing.Size(657, 27);
			this.Label42.TabIndex = 13;
			this.Label42.Text = "简介";
			this.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label43
			// 
			this.Label43.AutoSize = true;
			this.Label43.Location = new System.Drawing.Point(42, 231);
			this.Label43.Name = "Label43";
			this.Label43.Size = new System.Drawing.Size(0, 12);
			this.Label43.TabIndex = 7;
			// 
			// TabPage3
			// 
			this.TabPage3.Controls.Add(this.Panel3);
			this.TabPage3.Location = new System.Drawing.Point(4, 22);
			this.TabPage3.Name = "TabPage3";
			this.TabPage3.Size = new System.Drawing.Size(751, 630);
			this.TabPage3.TabIndex = 2;
			this.TabPage3.Text = "TabPage3";
			this.TabPage3.UseVisualStyleBackColor = true;
			// 
			// Panel3
			// 
			this.Panel3.Controls.Add(this.GuiderCtl9);
			this.Panel3.Controls.Add(this.GroupBox4);
			this.Panel3.Controls.Add(this.TextBox1);
			this.Panel3.Controls.Add(this.TextBox2);
			this.Panel3.Controls.Add(this.Button3);
			this.Panel3.Controls.Add(this.Label6);
			this.Panel3.Controls.Add(this.Label7);
			this.Panel3.Controls.Add(this.Label8);
			this.Panel3.Location = new System.Drawing.Point(3, 8);
			this.Panel3.Name = "Panel3";
			this.Panel3.Size = new System.Drawing.Size(715, 480);
			this.Panel3.TabIndex = 5;
			// 
			// GroupBox4
			// 
			this.GroupBox4.Controls.Add(this.PictureBox4);
			this.GroupBox4.Location = new System.Drawing.Point(44, 182);
			this.GroupBox4.Name = "GroupBox4";
			this.GroupBox4.Size = new System.Drawing.Size(618, 377);
			this.GroupBox4.TabIndex = 29;
			this.GroupBox4.TabStop = false;
			// 
			// PictureBox4
			// 
			this.PictureBox4.Image = ImageTable.h4;
			this.PictureBox4.Location = new System.Drawing.Point(8, 12);
			this.PictureBox4.Name = "PictureBox4";
			this.PictureBox4.Size = new System.Drawing.Size(602, 357);
			this.PictureBox4.TabIndex = 26;
			this.PictureBox4.TabStop = false;
			// 
			// TextBox1
			// 
			this.TextBox1.BackColor = System.Drawing.Color.White;
			this.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox1.Location = new System.Drawing.Point(90, 93);
			this.TextBox1.Multiline = true;
			this.TextBox1.Name = "TextBox1";
			this.TextBox1.ReadOnly = true;
			this.TextBox1.Size = new System.Drawing.Size(433, 49);
			this.TextBox1.TabIndex = 24;
			this.TextBox1.Text = "1、插件功能全面，一站式完成生产业务数据统计需求；\r\n2、提前了解插件功能及使用方法，下单窗口也能快速掌握；\r\n3、安装一次，共享使用。";
			// 
			// TextBox2
			// 
			this.TextBox2.BackColor = System.Drawing.Color.White;
			this.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox2.Location = new System.Drawing.Point(32, 67);
			this.TextBox2.Multiline = true;
			this.TextBox2.Name = "TextBox2";
			this.TextBox2.ReadOnly = true;
			this.TextBox2.Size = new System.Drawing.Size(477, 27);
			this.TextBox2.TabIndex = 23;
			this.TextBox2.Text = "用于服装，箱包相关行业生产业务流程的功能集合。";
			// 
			// Button3
			// 
			this.Button3.Image = ImageTable.SK;
			this.Button3.Location = new System.Drawing.Point(562, 70);
			this.Button3.Name = "Button3";
			this.Button3.Size = new System.Drawing.Size(91, 59);
			this.Button3.TabIndex = 22;
			this.Button3.Text = "VIP下载";
			this.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button3.UseVisualStyleBackColor = true;
			// 
			// Label6
			// 
			this.Label6.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label6.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label6.ForeColor = System.Drawing.Color.DimGray;
			this.Label6.Location = new System.Drawing.Point(20, 152);
			this.Label6.Name = "Label6";
			this.Label6.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label6.Size = new System.Drawing.Size(657, 27);
			this.Label6.TabIndex = 14;
			this.Label6.Text = "作者信息";
			this.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label7
			// 
			this.Label7.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label7.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label7.ForeColor = System.Drawing.Color.DimGray;
			this.Label7.Location = new System.Drawing.Point(20, 28);
			this.Label7.Name = "Label7";
			this.Label7.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label7.Size = new System.Drawing.Size(657, 27);
			this.Label7.TabIndex = 13;
			this.Label7.Text = "简介";
			this.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label8
			// 
			this.Label8.AutoSize = true;
			this.Label8.Location = new System.Drawing.Point(42, 231);
			this.Label8.Name = "Label8";
			this.Label8.Size = new System.Drawing.Size(0, 12);
			this.Label8.TabIndex = 7;
			// 
			// TabPage4
			// 
			this.TabPage4.Controls.Add(this.Panel4);
			this.TabPage4.Location = new System.Drawing.Point(4, 22);
			this.TabPage4.Name = "TabPage4";
			this.TabPage4.Size = new System.Drawing.Size(751, 630);
			this.TabPage4.TabIndex = 16;
			this.TabPage4.Text = "TabPage4";
			this.TabPage4.UseVisualStyleBackColor = true;
			// 
			// Panel4
			// 
			this.Panel4.Controls.Add(this.GuiderCtl10);
			this.Panel4.Controls.Add(this.GroupBox5);
			this.Panel4.Controls.Add(this.TextBox3);
			this.Panel4.Controls.Add(this.TextBox8);
			this.Panel4.Controls.Add(this.Button4);
			this.Panel4.Controls.Add(this.Label9);
			this.Panel4.Controls.Add(this.Label10);
			this.Panel4.Controls.Add(this.Label11);
			this.Panel4.Location = new System.Drawing.Point(3, 8);
			this.Panel4.Name = "Panel4";
			this.Panel4.Size = new System.Drawing.Size(705, 593);
			this.Panel4.TabIndex = 11;
			// 
			// GroupBox5
			// 
			this.GroupBox5.Controls.Add(this.PictureBox5);
			this.GroupBox5.Location = new System.Drawing.Point(44, 182);
			this.GroupBox5.Name = "GroupBox5";
			this.GroupBox5.Size = new System.Drawing.Size(618, 377);
			this.GroupBox5.TabIndex = 30;
			this.GroupBox5.TabStop = false;
			// 
			// PictureBox5
			// 
			this.PictureBox5.Image = ImageTable.h3;
			this.PictureBox5.Location = new System.Drawing.Point(8, 12);
			this.PictureBox5.Name = "PictureBox5";
			this.PictureBox5.Size = new System.Drawing.Size(602, 357);
			this.PictureBox5.TabIndex = 26;
			this.PictureBox5.TabStop = false;
			// 
			// TextBox3
			// 
			this.TextBox3.BackColor = System.Drawing.Color.White;
			this.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox3.Location = new System.Drawing.Point(90, 93);
			this.TextBox3.Multiline = true;
			this.TextBox3.Name = "TextBox3";
			this.TextBox3.ReadOnly = true;
			this.TextBox3.Size = new System.Drawing.Size(437, 49);
			this.TextBox3.TabIndex = 24;
			this.TextBox3.Text = "1、插件功能全面，一站式完成生产业务数据统计需求；\r\n2、提前了解插件功能及使用方法，下单窗口也能快速掌握；\r\n3、安装一次，共享使用。";
			// 
			// TextBox8
			// 
			this.TextBox8.BackColor = System.Drawing.Color.White;
			this.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox8.Location = new System.Drawing.Point(32, 67);
			this.TextBox8.Multiline = true;
			this.TextBox8.Name = "TextBox8";
			this.TextBox8.ReadOnly = true;
			this.TextBox8.Size = new System.Drawing.Size(509, 20);
			this.TextBox8.TabIndex = 23;
			this.TextBox8.Text = "用于服装，箱包相关行业一次参与品牌/系列频次分布的功能集合。";
			// 
			// Button4
			// 
			this.Button4.Image = ImageTable.SK;
			this.Button4.Location = new System.Drawing.Point(562, 70);
			this.Button4.Name = "Button4";
			this.Button4.Size = new System.Drawing.Size(91, 59);
			this.Button4.TabIndex = 22;
			this.Button4.Text = "VIP下载";
			this.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button4.UseVisualStyleBackColor = true;
			// 
			// Label9
			// 
			this.Label9.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label9.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label9.ForeColor = System.Drawing.Color.DimGray;
			this.Label9.Location = new System.Drawing.Point(20, 152);
			this.Label9.Name = "Label9";
			this.Label9.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label9.Size = new System.Drawing.Size(657, 27);
			this.Label9.TabIndex = 14;
			this.Label9.Text = "作者信息";
			this.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label10
			// 
			this.Label10.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label10.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label10.ForeColor = System.Drawing.Color.DimGray;
			this.Label10.Location = new System.Drawing.Point(20, 28);
			this.Label10.Name = "Label10";
			this.Label10.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label10.Size = new System.Drawing.Size(657, 27);
			this.Label10.TabIndex = 13;
			this.Label10.Text = "简介";
			this.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label11
			// 
			this.Label11.AutoSize = true;
			this.Label11.Location = new System.Drawing.Point(42, 231);
			this.Label11.Name = "Label11";
			this.Label11.Size = new System.Drawing.Size(0, 12);
			this.Label11.TabIndex = 7;
			// 
			// TabPage6
			// 
			this.TabPage6.Controls.Add(this.Panel6);
			this.TabPage6.Location = new System.Drawing.Point(4, 22);
			this.TabPage6.Name = "TabPage6";
			this.TabPage6.Size = new System.Drawing.Size(751, 630);
			this.TabPage6.TabIndex = 5;
			this.TabPage6.Text = "TabPage6";
			this.TabPage6.UseVisualStyleBackColor = true;
			// 
			// Panel6
			// 
			this.Panel6.Controls.Add(this.GuiderCtl11);
			this.Panel6.Controls.Add(this.GroupBox7);
			this.Panel6.Controls.Add(this.TextBox11);
			this.Panel6.Controls.Add(this.TextBox12);
			this.Panel6.Controls.Add(this.Button6);
			this.Panel6.Controls.Add(this.Label15);
			this.Panel6.Controls.Add(this.Label16);
			this.Panel6.Controls.Add(this.Label17);
			this.Panel6.Location = new System.Drawing.Point(3, 8);
			this.Panel6.Name = "Panel6";
			this.Panel6.Size = new System.Drawing.Size(691, 593);
			this.Panel6.TabIndex = 8;
			// 
			// GroupBox7
			// 
			this.GroupBox7.Controls.Add(this.PictureBox7);
			this.GroupBox7.Location = new System.Drawing.Point(35, 182);
			this.GroupBox7.Name = "GroupBox7";
			this.GroupBox7.Size = new System.Drawing.Size(618, 377);
			this.GroupBox7.TabIndex = 30;
			this.GroupBox7.TabStop = false;
			// 
			// PictureBox7
			// 
			this.PictureBox7.Image = ImageTable.o4;
			this.PictureBox7.Location = new System.Drawing.Point(8, 12);
			this.PictureBox7.Name = "PictureBox7";
			this.PictureBox7.Size = new System.Drawing.Size(602, 357);
			this.PictureBox7.TabIndex = 26;
			this.PictureBox7.TabStop = false;
			// 
			// TextBox11
			// 
			this.TextBox11.BackColor = System.Drawing.Color.White;
			this.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox11.Location = new System.Drawing.Point(90, 93);
			this.TextBox11.Multiline = true;
			this.TextBox11.Name = "TextBox11";
			this.TextBox11.ReadOnly = true;
			this.TextBox11.Size = new System.Drawing.Size(419, 49);
			this.TextBox11.TabIndex = 24;
			this.TextBox11.Text = "1、插件功能全面，一站式完成生产业务数据统计需求；\r\n2、提前了解插件功能及使用方法，下单窗口也能快速掌握；\r\n3、安装一次，共享使用。";
			// 
			// TextBox12
			// 
			this.TextBox12.BackColor = System.Drawing.Color.White;
			this.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox12.Location = new System.Drawing.Point(32, 67);
			this.TextBox12.Multiline = true;
			this.TextBox12.Name = "TextBox12";
			this.TextBox12.ReadOnly = true;
			this.TextBox12.Size = new System.Drawing.Size(509, 27);
			this.TextBox12.TabIndex = 23;
			this.TextBox12.Text = "用于服装，箱包相关行业一次参与品牌/系列频次分布的功能集合。";
			// 
			// Button6
			// 
			this.Button6.Image = ImageTable.SK;
			this.Button6.Location = new System.Drawing.Point(562, 70);
			this.Button6.Name = "Button6";
			this.Button6.Size = new System.Drawing.Size(91, 59);
			this.Button6.TabIndex = 22;
			this.Button6.Text = "VIP下载";
			this.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button6.UseVisualStyleBackColor = true;
			// 
			// Label15
			// 
			this.Label15.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label15.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label15.ForeColor = System.Drawing.Color.DimGray;
			this.Label15.Location = new System.Drawing.Point(20, 152);
			this.Label15.Name = "Label15";
			this.Label15.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label15.Size = new System.Drawing.Size(657, 27);
			this.Label15.TabIndex = 14;
			this.Label15.Text = "作者信息";
			this.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label16
			// 
			this.Label16.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label16.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label16.ForeColor = System.Drawing.Color.DimGray;
			this.Label16.Location = new System.Drawing.Point(20, 28);
			this.Label16.Name = "Label16";
			this.Label16.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label16.Size = new System.Drawing.Size(657, 27);
			this.Label16.TabIndex = 13;
			this.Label16.Text = "简介";
			this.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label17
			// 
			this.Label17.AutoSize = true;
			this.Label17.Location = new System.Drawing.Point(42, 231);
			this.Label17.Name = "Label17";
			this.Label17.Size = new System.Drawing.Size(0, 12);
			this.Label17.TabIndex = 7;
			// 
			// TabPage7
			// 
			this.TabPage7.Controls.Add(this.Panel7);
			this.TabPage7.Location = new System.Drawing.Point(4, 22);
			this.TabPage7.Name = "TabPage7";
			this.TabPage7.Size = new System.Drawing.Size(751, 630);
			this.TabPage7.TabIndex = 6;
			this.TabPage7.Text = "TabPage7";
			this.TabPage7.UseVisualStyleBackColor = true;
			// 
			// Panel7
			// 
			this.Panel7.Controls.Add(this.GuiderCtl12);
			this.Panel7.Controls.Add(this.GroupBox8);
			this.Panel7.Controls.Add(this.TextBox13);
			this.Panel7.Controls.Add(this.TextBox14);
			this.Panel7.Controls.Add(this.Button7);
			this.Panel7.Controls.Add(this.Label18);
			this.Panel7.Controls.Add(this.Label19);
			this.Panel7.Controls.Add(this.Label20);
			this.Panel7.Location = new System.Drawing.Point(3, 8);
			this.Panel7.Name = "Panel7";
			this.Panel7.Size = new System.Drawing.Size(705, 593);
			this.Panel7.TabIndex = 9;
			// 
			// GroupBox8
			// 
			this.GroupBox8.Controls.Add(this.PictureBox8);
			this.GroupBox8.Location = new System.Drawing.Point(44, 165);
			this.GroupBox8.Name = "GroupBox8";
			this.GroupBox8.Size = new System.Drawing.Size(618, 400);
			this.GroupBox8.TabIndex = 30;
			this.GroupBox8.TabStop = false;
			// 
			// PictureBox8
			// 
			this.PictureBox8.Image = ImageTable.s2;
			this.PictureBox8.Location = new System.Drawing.Point(8, 12);
			this.PictureBox8.Name = "PictureBox8";
			this.PictureBox8.Size = new System.Drawing.Size(602, 385);
			this.PictureBox8.TabIndex = 26;
			this.PictureBox8.TabStop = false;
			// 
			// TextBox13
			// 
			this.TextBox13.BackColor = System.Drawing.Color.White;
			this.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox13.Location = new System.Drawing.Point(90, 93);
			this.TextBox13.Multiline = true;
			this.TextBox13.Name = "TextBox13";
			this.TextBox13.ReadOnly = true;
			this.TextBox13.Size = new System.Drawing.Size(419, 36);
			this.TextBox13.TabIndex = 24;
			this.TextBox13.Text = "1、插件功能全面，一站式完成生产业务数据统计需求；\r\n2、提前了解插件功能及使用方法，下单窗口也能快速掌握；\r\n3、安装一次，共享使用。";
			// 
			// TextBox14
			// 
			this.TextBox14.BackColor = System.Drawing.Color.White;
			this.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox14.Location = new System.Drawing.Point(32, 67);
			this.TextBox14.Multiline = true;
			this.TextBox14.Name = "TextBox14";
			this.TextBox14.ReadOnly = true;
			this.TextBox14.Size = new System.Drawing.Size(509, 20);
			this.TextBox14.TabIndex = 23;
			this.TextBox14.Text = "用于服装，箱包相关行业快速完成生产进度计划规划的功能集合。";
			// 
			// Button7
			// 
			this.Button7.Image = ImageTable.SK;
			this.Button7.Location = new System.Drawing.Point(562, 70);
			this.Button7.Name = "Button7";
			this.Button7.Size = new System.Drawing.Size(91, 59);
			this.Button7.TabIndex = 22;
			this.Button7.Text = "VIP下载";
			this.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button7.UseVisualStyleBackColor = true;
			// 
			// Label18
			// 
			this.Label18.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label18.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label18.ForeColor = System.Drawing.Color.DimGray;
			this.Label18.Location = new System.Drawing.Point(20, 142);
			this.Label18.Name = "Label18";
			this.Label18.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label18.Size = new System.Drawing.Size(657, 27);
			this.Label18.TabIndex = 14;
			this.Label18.Text = "作者信息";
			this.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label19
			// 
			this.Label19.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label19.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label19.ForeColor = System.Drawing.Color.DimGray;
			this.Label19.Location = new System.Drawing.Point(20, 28);
			this.Label19.Name = "Label19";
			this.Label19.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label19.Size = new System.Drawing.Size(657, 27);
			this.Label19.TabIndex = 13;
			this.Label19.Text = "简介";
			this.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label20
			// 
			this.Label20.AutoSize = true;
			this.Label20.Location = new System.Drawing.Point(42, 231);
			this.Label20.Name = "Label20";
			this.Label20.Size = new System.Drawing.Size(0, 12);
			this.Label20.TabIndex = 7;
			// 
			// TabPage8
			// 
			this.TabPage8.Controls.Add(this.Panel10);
			this.TabPage8.Location = new System.Drawing.Point(4, 22);
			this.TabPage8.Name = "TabPage8";
			this.TabPage8.Size = new System.Drawing.Size(751, 630);
			this.TabPage8.TabIndex = 7;
			this.TabPage8.Text = "TabPage8";
			this.TabPage8.UseVisualStyleBackColor = true;
			// 
			// Panel10
			// 
			this.Panel10.Controls.Add(this.GuiderCtl14);
			this.Panel10.Controls.Add(this.GuiderCtl13);
			this.Panel10.Controls.Add(this.TextBox21);
			this.Panel10.Controls.Add(this.TextBox22);
			this.Panel10.Controls.Add(this.Button10);
			this.Panel10.Controls.Add(this.TextBox19);
			this.Panel10.Controls.Add(this.TextBox20);
			this.Panel10.Controls.Add(this.Button9);
			this.Panel10.Controls.Add(this.Label27);
			this.Panel10.Controls.Add(this.Label28);
			this.Panel10.Controls.Add(this.Label29);
			this.Panel10.Location = new System.Drawing.Point(3, 6);
			this.Panel10.Name = "Panel10";
			this.Panel10.Size = new System.Drawing.Size(691, 480);
			this.Panel10.TabIndex = 10;
			// 
			// TextBox21
			// 
			this.TextBox21.BackColor = System.Drawing.Color.White;
			this.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox21.Location = new System.Drawing.Point(93, 229);
			this.TextBox21.Multiline = true;
			this.TextBox21.Name = "TextBox21";
			this.TextBox21.ReadOnly = true;
			this.TextBox21.Size = new System.Drawing.Size(419, 49);
			this.TextBox21.TabIndex = 27;
			this.TextBox21.Text = "1、插件功能全面，一站式完成生产业务数据统计需求；\r\n2、提前了解插件功能及使用方法，下单窗口也能快速掌握；\r\n3、安装一次，共享使用。";
			// 
			// TextBox22
			// 
			this.TextBox22.BackColor = System.Drawing.Color.White;
			this.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox22.Location = new System.Drawing.Point(35, 203);
			this.TextBox22.Multiline = true;
			this.TextBox22.Name = "TextBox22";
			this.TextBox22.ReadOnly = true;
			this.TextBox22.Size = new System.Drawing.Size(509, 27);
			this.TextBox22.TabIndex = 26;
			this.TextBox22.Text = "辅助服装，箱包相关行业快速审核印花规格，起订量及损耗，降低印花损失率。";
			// 
			// Button10
			// 
			this.Button10.Image = ImageTable.SK;
			this.Button10.Location = new System.Drawing.Point(563, 206);
			this.Button10.Name = "Button10";
			this.Button10.Size = new System.Drawing.Size(91, 59);
			this.Button10.TabIndex = 25;
			this.Button10.Text = "VIP下载";
			this.Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button10.UseVisualStyleBackColor = true;
			// 
			// TextBox19
			// 
			this.TextBox19.BackColor = System.Drawing.Color.White;
			this.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox19.Location = new System.Drawing.Point(90, 93);
			this.TextBox19.Multiline = true;
			this.TextBox19.Name = "TextBox19";
			this.TextBox19.ReadOnly = true;
			this.TextBox19.Size = new System.Drawing.Size(419, 49);
			this.TextBox19.TabIndex = 24;
			this.TextBox19.Text = "1、插件功能全面，一站式完成生产业务数据统计需求；\r\n2、提前了解插件功能及使用方法，下单窗口也能快速掌握；\r\n3、安装一次，共享使用。";
			// 
			// TextBox20
			// 
			this.TextBox20.BackColor = System.Drawing.Color.White;
			this.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox20.Location = new System.Drawing.Point(32, 67);
			this.TextBox20.Multiline = true;
			this.TextBox20.Name = "TextBox20";
			this.TextBox20.ReadOnly = true;
			this.TextBox20.Size = new System.Drawing.Size(509, 27);
			this.TextBox20.TabIndex = 23;
			this.TextBox20.Text = "用于服装，箱包相关行业快速完成生产进度计划规划的功能集合。";
			// 
			// Button9
			// 
			this.Button9.Image = ImageTable.SK;
			this.Button9.Location = new System.Drawing.Point(563, 70);
			this.Button9.Name = "Button9";
			this.Button9.Size = new System.Drawing.Size(91, 59);
			this.Button9.TabIndex = 22;
			this.Button9.Text = "VIP下载";
			this.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button9.UseVisualStyleBackColor = true;
			// 
			// Label27
			// 
			this.Label27.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label27.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label27.ForeColor = System.Drawing.Color.DimGray;
			this.Label27.Location = new System.Drawing.Point(20, 152);
			this.Label27.Name = "Label27";
			this.Label27.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label27.Size = new System.Drawing.Size(657, 27);
			this.Label27.TabIndex = 14;
			this.Label27.Text = "作者信息";
			this.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label28
			// 
			this.Label28.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label28.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label28.ForeColor = System.Drawing.Color.DimGray;
			this.Label28.Location = new System.Drawing.Point(20, 28);
			this.Label28.Name = "Label28";
			this.Label28.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label28.Size = new System.Drawing.Size(657, 27);
			this.Label28.TabIndex = 13;
			this.Label28.Text = "简介";
			this.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label29
			// 
			this.Label29.AutoSize = true;
			this.Label29.Location = new System.Drawing.Point(42, 231);
			this.Label29.Name = "Label29";
			this.Label29.Size = new System.Drawing.Size(0, 12);
			this.Label29.TabIndex = 7;
			// 
			// TabPage15
			// 
			this.TabPage15.Controls.Add(this.Panel16);
			this.TabPage15.Location = new System.Drawing.Point(4, 22);
			this.TabPage15.Name = "TabPage15";
			this.TabPage15.Size = new System.Drawing.Size(751, 630);
			this.TabPage15.TabIndex = 18;
			this.TabPage15.Text = "TabPage15";
			this.TabPage15.UseVisualStyleBackColor = true;
			// 
			// Panel16
			// 
			this.Panel16.Controls.Add(this.GuiderCtl16);
			this.Panel16.Controls.Add(this.GroupBox14);
			this.Panel16.Controls.Add(this.TextBox37);
			this.Panel16.Controls.Add(this.TextBox38);
			this.Panel16.Controls.Add(this.Button18);
			this.Panel16.Controls.Add(this.Label34);
			this.Panel16.Controls.Add(this.Label47);
			this.Panel16.Controls.Add(this.Label48);
			this.Panel16.Location = new System.Drawing.Point(3, 7);
			this.Panel16.Name = "Panel16";
			this.Panel16.Size = new System.Drawing.Size(705, 593);
			this.Panel16.TabIndex = 10;
			// 
			// GroupBox14
			// 
			this.GroupBox14.Controls.Add(this.PictureBox15);
			this.GroupBox14.Location = new System.Drawing.Point(44, 182);
			this.GroupBox14.Name = "GroupBox14";
			this.GroupBox14.Size = new System.Drawing.Size(618, 365);
			this.GroupBox14.TabIndex = 30;
			this.GroupBox14.TabStop = false;
			// 
			// PictureBox15
			// 
			this.PictureBox15.Image = ImageTable.m3;
			this.PictureBox15.Location = new System.Drawing.Point(8, 12);
			this.PictureBox15.Name = "PictureBox15";
			this.PictureBox15.Size = new System.Drawing.Size(602, 340);
			this.PictureBox15.TabIndex = 26;
			this.PictureBox15.TabStop = false;
			// 
			// TextBox37
			// 
			this.TextBox37.BackColor = System.Drawing.Color.White;
			this.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox37.Location = new System.Drawing.Point(90, 93);
			this.TextBox37.Multiline = true;
			this.TextBox37.Name = "TextBox37";
			this.TextBox37.ReadOnly = true;
			this.TextBox37.Size = new System.Drawing.Size(419, 36);
			this.TextBox37.TabIndex = 24;
			this.TextBox37.Text = "1、插件功能全面，一站式完成生产业务数据统计需求；\r\n2、提前了解插件功能及使用方法，下单窗口也能快速掌握；\r\n3、安装一次，共享使用。";
			// 
			// TextBox38
			// 
			this.TextBox38.BackColor = System.Drawing.Color.White;
			this.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox38.Location = new System.Drawing.Point(32, 67);
			this.TextBox38.Multiline = true;
			this.TextBox38.Name = "TextBox38";
			this.TextBox38.ReadOnly = true;
			this.TextBox38.Size = new System.Drawing.Size(509, 20);
			this.TextBox38.TabIndex = 23;
			this.TextBox38.Text = "印花厂生产业务基础资料数据添加、列表展示、修改及删除的功能集合。";
			// 
			// Button18
			// 
			this.Button18.Image = ImageTable.SK;
			this.Button18.Location = new System.Drawing.Point(562, 70);
			this.Button18.Name = "Button18";
			this.Button18.Size = new System.Drawing.Size(91, 59);
			this.Button18.TabIndex = 22;
			this.Button18.Text = "VIP下载";
			this.Button18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.Button18.UseVisualStyleBackColor = true;
			// 
			// Label34
			// 
			this.Label34.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label34.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label34.ForeColor = System.Drawing.Color.DimGray;
			this.Label34.Location = new System.Drawing.Point(20, 153);
			this.Label34.Name = "Label34";
			this.Label34.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label34.Size = new System.Drawing.Size(657, 27);
			this.Label34.TabIndex = 14;
			this.Label34.Text = "作者信息";
			this.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label47
			// 
			this.Label47.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label47.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label47.ForeColor = System.Drawing.Color.DimGray;
			this.Label47.Location = new System.Drawing.Point(20, 28);
			this.Label47.Name = "Label47";
			this.Label47.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label47.Size = new System.Drawing.Size(657, 27);
			this.Label47.TabIndex = 13;
			this.Label47.Text = "简介";
			this.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label48
			// 
			this.Label48.AutoSize = true;
			this.Label48.Location = new System.Drawing.Point(42, 231);
			this.Label48.Name = "Label48";
			this.Label48.Size = new System.Drawing.Size(0, 12);
			this.Label48.TabIndex = 7;
			// 
			// TabPage9
			// 
			this.TabPage9.Controls.Add(this.Panel8);
			this.TabPage9.Location = new System.Drawing.Point(4, 22);
			this.TabPage9.Name = "TabPage9";
			this.TabPage9.Size = new System.Drawing.Size(751, 630);
			this.TabPage9.TabIndex = 9;
			this.TabPage9.Text = "TabPage9";
			this.TabPage9.UseVisualStyleBackColor = true;
			// 
			// Panel8
			// 
			this.Panel8.Controls.Add(this.cmbTagSource);
			this.Panel8.Controls.Add(this.Label49);
			this.Panel8.Controls.Add(this.TBWsPwd);
			this.Panel8.Controls.Add(this.ckWsPwd);
			this.Panel8.Controls.Add(this.TBFilePwd);
			this.Panel8.Controls.Add(this.ckFilePwd);
			this.Panel8.Controls.Add(this.ckUpdateLink);
			this.Panel8.Controls.Add(this.ckUnFilter);
			this.Panel8.Controls.Add(this.LinkLabel3);
			this.Panel8.Controls.Add(this.Button17);
			this.Panel8.Controls.Add(this.TextBox36);
			this.Panel8.Controls.Add(this.ckRealDataArea);
			this.Panel8.Controls.Add(this.Button12);
			this.Panel8.Controls.Add(this.LinkLabel2);
			this.Panel8.Controls.Add(this.LinkLabel4);
			this.Panel8.Controls.Add(this.TextBox23);
			this.Panel8.Controls.Add(this.TextBox24);
			this.Panel8.Controls.Add(this.Label31);
			this.Panel8.Controls.Add(this.btn_reg);
			this.Panel8.Controls.Add(this.lbl_RegInfo);
			this.Panel8.Controls.Add(this.LinkLabel1);
			this.Panel8.Controls.Add(this.TextBox15);
			this.Panel8.Controls.Add(this.tbSoftVersion);
			this.Panel8.Controls.Add(this.Label21);
			this.Panel8.Controls.Add(this.Label22);
			this.Panel8.Controls.Add(this.Label23);
			this.Panel8.Location = new System.Drawing.Point(3, 3);
			this.Panel8.Name = "Panel8";
			this.Panel8.Size = new System.Drawing.Size(691, 574);
			this.Panel8.TabIndex = 11;
			// 
			// cmbTagSource
			// 
			this.cmbTagSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.cmbTagSource.FormattingEnabled = true;
			this.cmbTagSource.Location = new System.Drawing.Point(195, 251);
			this.cmbTagSource.Name = "cmbTagSource";
			this.cmbTagSource.Size = new System.Drawing.Size(121, 20);
			this.cmbTagSource.TabIndex = 50;
			this.ToolTip1.SetToolTip(this.cmbTagSource, "选择助手的App、爬虫功能性能最优的模式");
			// 
			// Label49
			// 
			this.Label49.AutoSize = true;
			this.Label49.Location = new System.Drawing.Point(87, 256);
			this.Label49.Name = "Label49";
			this.Label49.Size = new System.Drawing.Size(89, 12);
			this.Label49.TabIndex = 49;
			this.Label49.Text = "App高速通道：";
			// 
			// TBWsPwd
			// 
			this.TBWsPwd.Location = new System.Drawing.Point(216, 219);
			this.TBWsPwd.Name = "TBWsPwd";
			this.TBWsPwd.Size = new System.Drawing.Size(100, 21);
			this.TBWsPwd.TabIndex = 48;
			// 
			// ckWsPwd
			// 
			this.ckWsPwd.AutoSize = true;
			this.ckWsPwd.Location = new System.Drawing.Point(89, 223);
			this.ckWsPwd.Name = "ckWsPwd";
			this.ckWsPwd.Size = new System.Drawing.Size(120, 16);
			this.ckWsPwd.TabIndex = 47;
			this.ckWsPwd.Text = "企业邮箱账号密码";
			this.ckWsPwd.UseVisualStyleBackColor = true;
			// 
			// TBFilePwd
			// 
			this.TBFilePwd.Location = new System.Drawing.Point(235, 188);
			this.TBFilePwd.Name = "TBFilePwd";
			this.TBFilePwd.Size = new System.Drawing.Size(100, 21);
			this.TBFilePwd.TabIndex = 46;
			// 
			// ckFilePwd
			// 
			this.ckFilePwd.AutoSize = true;
			this.ckFilePwd.Location = new System.Drawing.Point(89, 190);
			this.ckFilePwd.Name = "ckFilePwd";
			this.ckFilePwd.Size = new System.Drawing.Size(138, 16);
			this.ckFilePwd.TabIndex = 45;
			this.ckFilePwd.Text = "Excel加密文件密码";
			this.ckFilePwd.UseVisualStyleBackColor = true;
			// 
			// ckUpdateLink
			// 
			this.ckUpdateLink.AutoSize = true;
			this.ckUpdateLink.Location = new System.Drawing.Point(89, 128);
			this.ckUpdateLink.Name = "ckUpdateLink";
			this.ckUpdateLink.Size = new System.Drawing.Size(96, 16);
			this.ckUpdateLink.TabIndex = 44;
			this.ckUpdateLink.Text = "确认更新链接";
			this.ckUpdateLink.UseVisualStyleBackColor = true;
			// 
			// ckUnFilter
			// 
			this.ckUnFilter.AutoSize = true;
			this.ckUnFilter.Checked = true;
			this.ckUnFilter.CheckState = System.Windows.Forms.CheckState.Checked;
			this.ckUnFilter.Location = new System.Drawing.Point(89, 159);
			this.ckUnFilter.Name = "ckUnFilter";
			this.ckUnFilter.Size = new System.Drawing.Size(96, 16);
			this.ckUnFilter.TabIndex = 43;
			this.ckUnFilter.Text = "关闭所有筛选";
			this.ckUnFilter.UseVisualStyleBackColor = true;
			// 
			// LinkLabel3
			// 
			this.LinkLabel3.AutoSize = true;
			this.LinkLabel3.Location = new System.Drawing.Point(240, 303);
			this.LinkLabel3.Name = "LinkLabel3";
			this.LinkLabel3.Size = new System.Drawing.Size(77, 12);
			this.LinkLabel3.TabIndex = 42;
			this.LinkLabel3.TabStop = true;
			this.LinkLabel3.Text = "矫正助手请点我";
			// 
			// Button17
			// 
			this.Button17.Image = ImageTable.SKw;
			this.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button17.Location = new System.Drawing.Point(89, 292);
			this.Button17.Name = "Button17";
			this.Button17.Size = new System.Drawing.Size(99, 35);
			this.Button17.TabIndex = 41;
			this.Button17.Text = "矫正格式大小";
			this.Button17.UseVisualStyleBackColor = true;
			// 
			// TextBox36
			// 
			this.TextBox36.BackColor = System.Drawing.Color.White;
			this.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox36.ForeColor = System.Drawing.Color.DarkGreen;
			this.TextBox36.Location = new System.Drawing.Point(289, 97);
			this.TextBox36.Multiline = true;
			this.TextBox36.Name = "TextBox36";
			this.TextBox36.ReadOnly = true;
			this.TextBox36.Size = new System.Drawing.Size(278, 15);
			this.TextBox36.TabIndex = 40;
			this.TextBox36.Text = "可以用数组公式快速更新，全选整列数据复制-粘贴数值";
			// 
			// ckRealDataArea
			// 
			this.ckRealDataArea.AutoSize = true;
			this.ckRealDataArea.Checked = true;
			this.ckRealDataArea.CheckState = System.Windows.Forms.CheckState.Checked;
			this.ckRealDataArea.Location = new System.Drawing.Point(89, 97);
			this.ckRealDataArea.Name = "ckRealDataArea";
			this.ckRealDataArea.Size = new System.Drawing.Size(168, 16);
			this.ckRealDataArea.TabIndex = 39;
			this.ckRealDataArea.Text = "排除空行/小计行/合计行";
			this.ckRealDataArea.UseVisualStyleBackColor = true;
			// 
			// Button12
			// 
			this.Button12.Image = ImageTable.SortFix;
			this.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button12.Location = new System.Drawing.Point(326, 292);
			this.Button12.Name = "Button12";
			this.Button12.Size = new System.Drawing.Size(195, 35);
			this.Button12.TabIndex = 36;
			this.Button12.Text = "排查无法排序问题";
			this.Button12.UseVisualStyleBackColor = true;
			this.Button12.Visible = false;
			// 
			// LinkLabel2
			// 
			this.LinkLabel2.AutoSize = true;
			this.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl;
			this.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline;
			this.LinkLabel2.LinkColor = System.Drawing.Color.DarkGreen;
			this.LinkLabel2.Location = new System.Drawing.Point(187, 425);
			this.LinkLabel2.Name = "LinkLabel2";
			this.LinkLabel2.Size = new System.Drawing.Size(101, 12);
			this.LinkLabel2.TabIndex = 35;
			this.LinkLabel2.TabStop = true;
			this.LinkLabel2.Text = "点此更新注册码";
			// 
			// LinkLabel4
			// 
			this.LinkLabel4.AutoSize = true;
			this.LinkLabel4.ImeMode = System.Windows.Forms.ImeMode.NoControl;
			this.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline;
			this.LinkLabel4.LinkColor = System.Drawing.Color.OrangeRed;
			this.LinkLabel4.Location = new System.Drawing.Point(174, 494);
			this.LinkLabel4.Name = "LinkLabel4";
			this.LinkLabel4.Size = new System.Drawing.Size(53, 12);
			this.LinkLabel4.TabIndex = 33;
			this.LinkLabel4.TabStop = true;
			this.LinkLabel4.Text = "点此跳转";
			// 
			// TextBox23
			// 
			this.TextBox23.BackColor = System.Drawing.Color.White;
			this.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox23.ForeColor = System.Drawing.Color.DarkGreen;
			this.TextBox23.Location = new System.Drawing.Point(263, 494);
			this.TextBox23.Multiline = true;
			this.TextBox23.Name = "TextBox23";
			this.TextBox23.ReadOnly = true;
			this.TextBox23.Size = new System.Drawing.Size(182, 19);
			this.TextBox23.TabIndex = 32;
			this.TextBox23.Text = "可用于工作区/文件夹整体迁移，迁移后重设";
			// 
			// TextBox24
			// 
			this.TextBox24.BackColor = System.Drawing.Color.White;
			this.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox24.Location = new System.Drawing.Point(90, 494);
			this.TextBox24.Multiline = true;
			this.TextBox24.Name = "TextBox24";
			this.TextBox24.ReadOnly = true;
			this.TextBox24.Size = new System.Drawing.Size(149, 22);
			this.TextBox24.TabIndex = 31;
			this.TextBox24.Text = "修复插件按钮无响应问题";
			// 
			// Label31
			// 
			this.Label31.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label31.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold);
			this.Label31.ForeColor = System.Drawing.Color.DimGray;
			this.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl;
			this.Label31.Location = new System.Drawing.Point(20, 456);
			this.Label31.Name = "Label31";
			this.Label31.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label31.Size = new System.Drawing.Size(657, 27);
			this.Label31.TabIndex = 29;
			this.Label31.Text = "疑难解答";
			this.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// btn_reg
			// 
			this.btn_reg.Location = new System.Drawing.Point(90, 420);
			this.btn_reg.Name = "btn_reg";
			this.btn_reg.Size = new System.Drawing.Size(75, 23);
			this.btn_reg.TabIndex = 27;
			this.btn_reg.Text = "注册码验证";
			this.btn_reg.UseVisualStyleBackColor = true;
			// 
			// lbl_RegInfo
			// 
			this.lbl_RegInfo.AutoSize = true;
			this.lbl_RegInfo.Location = new System.Drawing.Point(88, 392);
			this.lbl_RegInfo.Name = "lbl_RegInfo";
			this.lbl_RegInfo.Size = new System.Drawing.Size(65, 12);
			this.lbl_RegInfo.TabIndex = 26;
			this.lbl_RegInfo.Text = "当前注册码";
			// 
			// LinkLabel1
			// 
			this.LinkLabel1.AutoSize = true;
			this.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline;
			this.LinkLabel1.LinkColor = System.Drawing.Color.DarkGreen;
			this.LinkLabel1.Location = new System.Drawing.Point(106, 523);
			this.LinkLabel1.Name = "LinkLabel1";
			this.LinkLabel1.Size = new System.Drawing.Size(221, 12);
			this.LinkLabel1.TabIndex = 25;
			this.LinkLabel1.TabStop = true;
			this.LinkLabel1.Text = "印花生产业务软件集成解决方案介绍";
			// 
			// TextBox15
			// 
			this.TextBox15.BackColor = System.Drawing.Color.White;
			this.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TextBox15.Location = new System.Drawing.Point(108, 546);
			this.TextBox15.Multiline = true;
			this.TextBox15.Name = "TextBox15";
			this.TextBox15.ReadOnly = true;
			this.TextBox15.Size = new System.Drawing.Size(440, 20);
			this.TextBox15.TabIndex = 24;
			this.TextBox15.Text = "插件属于附加功能，如果在使用过程中出现问题，产品功能将中断无法进行";
			// 
			// tbSoftVersion
			// 
			this.tbSoftVersion.BackColor = System.Drawing.Color.White;
			this.tbSoftVersion.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.tbSoftVersion.Location = new System.Drawing.Point(90, 64);
			this.tbSoftVersion.Multiline = true;
			this.tbSoftVersion.Name = "tbSoftVersion";
			this.tbSoftVersion.ReadOnly = true;
			this.tbSoftVersion.Size = new System.Drawing.Size(285, 19);
			this.tbSoftVersion.TabIndex = 23;
			this.tbSoftVersion.Text = "示例汇总 欢迎您：示例用户";
			// 
			// Label21
			// 
			this.Label21.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label21.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label21.ForeColor = System.Drawing.Color.DimGray;
			this.Label21.Location = new System.Drawing.Point(20, 354);
			this.Label21.Name = "Label21";
			this.Label21.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label21.Size = new System.Drawing.Size(657, 27);
			this.Label21.TabIndex = 14;
			this.Label21.Text = "合作演示";
			this.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label22
			// 
			this.Label22.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Label22.Font = new System.Drawing.Font("Calibri", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
			this.Label22.ForeColor = System.Drawing.Color.DimGray;
			this.Label22.Location = new System.Drawing.Point(20, 28);
			this.Label22.Name = "Label22";
			this.Label22.Padding = new System.Windows.Forms.Padding(10, 0, 0, 0);
			this.Label22.Size = new System.Drawing.Size(657, 27);
			this.Label22.TabIndex = 13;
			this.Label22.Text = "基本信息";
			this.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label23
			// 
			this.Label23.AutoSize = true;
			this.Label23.Location = new System.Drawing.Point(42, 192);
			this.Label23.Name = "Label23";
			this.Label23.Size = new System.Drawing.Size(0, 12);
			this.Label23.TabIndex = 7;
			// 
			// ImageList1
			// 
			this.ImageList1.ImageStream = ((System.Windows.Forms.ImageListStreamer)(resources.GetObject("ImageList1.ImageStream")));
			this.ImageList1.TransparentColor = System.Drawing.Color.Transparent;
			this.ImageList1.Images.SetKeyName(0, "Red0.ico");
			this.ImageList1.Images.SetKeyName(1, "Red1.ico");
			this.ImageList1.Images.SetKeyName(2, "Red2.ico");
			this.ImageList1.Images.SetKeyName(3, "Red3.ico");
			this.ImageList1.Images.SetKeyName(4, "Red4.ico");
			this.ImageList1.Images.SetKeyName(5, "Red5.ico");
			this.ImageList1.Images.SetKeyName(6, "Red6.ico");
			this.ImageList1.Images.SetKeyName(7, "Star.ico");
			this.ImageList1.Images.SetKeyName(8, "Blue0.ico");
			this.ImageList1.Images.SetKeyName(9, "Blue1.ico");
			this.ImageList1.Images.SetKeyName(10, "Blue2.ico");
			this.ImageList1.Images.SetKeyName(11, "2.ico");
			// 
			// ExpandTreeView1
			// 
			this.ExpandTreeView1.Location = new System.Drawing.Point(19, 88);
			this.ExpandTreeView1.Margin = new System.Windows.Forms.Padding(0);
			this.ExpandTreeView1.Name = "ExpandTreeView1";
			this.ExpandTreeView1.Size = new System.Drawing.Size(166, 499);
			this.ExpandTreeView1.TabIndex = 27;
			// 
			// GuiderCtl1
			// 
			this.GuiderCtl1.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl1.Key = "t45";
			this.GuiderCtl1.Location = new System.Drawing.Point(522, 155);
			this.GuiderCtl1.Name = "GuiderCtl1";
			this.GuiderCtl1.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl1.TabIndex = 34;
			// 
			// GuiderCtl2
			// 
			this.GuiderCtl2.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl2.Key = "s50";
			this.GuiderCtl2.Location = new System.Drawing.Point(525, 155);
			this.GuiderCtl2.Name = "GuiderCtl2";
			this.GuiderCtl2.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl2.TabIndex = 35;
			// 
			// GuiderCtl3
			// 
			this.GuiderCtl3.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl3.Key = "z1";
			this.GuiderCtl3.Location = new System.Drawing.Point(524, 154);
			this.GuiderCtl3.Name = "GuiderCtl3";
			this.GuiderCtl3.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl3.TabIndex = 35;
			// 
			// GuiderCtl4
			// 
			this.GuiderCtl4.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl4.Key = "t45";
			this.GuiderCtl4.Location = new System.Drawing.Point(525, 154);
			this.GuiderCtl4.Name = "GuiderCtl4";
			this.GuiderCtl4.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl4.TabIndex = 35;
			// 
			// GuiderCtl5
			// 
			this.GuiderCtl5.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl5.Key = "t46";
			this.GuiderCtl5.Location = new System.Drawing.Point(525, 154);
			this.GuiderCtl5.Name = "GuiderCtl5";
			this.GuiderCtl5.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl5.TabIndex = 35;
			// 
			// GuiderCtl6
			// 
			this.GuiderCtl6.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl6.Key = "x1";
			this.GuiderCtl6.Location = new System.Drawing.Point(525, 155);
			this.GuiderCtl6.Name = "GuiderCtl6";
			this.GuiderCtl6.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl6.TabIndex = 35;
			// 
			// GuiderCtl15
			// 
			this.GuiderCtl15.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl15.Key = "t44";
			this.GuiderCtl15.Location = new System.Drawing.Point(525, 155);
			this.GuiderCtl15.Name = "GuiderCtl15";
			this.GuiderCtl15.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl15.TabIndex = 35;
			// 
			// GuiderCtl7
			// 
			this.GuiderCtl7.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl7.Key = "o6";
			this.GuiderCtl7.Location = new System.Drawing.Point(525, 154);
			this.GuiderCtl7.Name = "GuiderCtl7";
			this.GuiderCtl7.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl7.TabIndex = 35;
			// 
			// GuiderCtl8
			// 
			this.GuiderCtl8.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl8.Key = "o7";
			this.GuiderCtl8.Location = new System.Drawing.Point(525, 155);
			this.GuiderCtl8.Name = "GuiderCtl8";
			this.GuiderCtl8.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl8.TabIndex = 36;
			// 
			// GuiderCtl9
			// 
			this.GuiderCtl9.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl9.Key = "o9";
			this.GuiderCtl9.Location = new System.Drawing.Point(534, 154);
			this.GuiderCtl9.Name = "GuiderCtl9";
			this.GuiderCtl9.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl9.TabIndex = 36;
			// 
			// GuiderCtl10
			// 
			this.GuiderCtl10.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl10.Key = "o8";
			this.GuiderCtl10.Location = new System.Drawing.Point(534, 155);
			this.GuiderCtl10.Name = "GuiderCtl10";
			this.GuiderCtl10.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl10.TabIndex = 36;
			// 
			// GuiderCtl11
			// 
			this.GuiderCtl11.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl11.Key = "o4";
			this.GuiderCtl11.Location = new System.Drawing.Point(525, 154);
			this.GuiderCtl11.Name = "GuiderCtl11";
			this.GuiderCtl11.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl11.TabIndex = 36;
			// 
			// GuiderCtl12
			// 
			this.GuiderCtl12.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl12.Key = "s2";
			this.GuiderCtl12.Location = new System.Drawing.Point(534, 144);
			this.GuiderCtl12.Name = "GuiderCtl12";
			this.GuiderCtl12.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl12.TabIndex = 36;
			// 
			// GuiderCtl14
			// 
			this.GuiderCtl14.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl14.Key = "m2";
			this.GuiderCtl14.Location = new System.Drawing.Point(526, 155);
			this.GuiderCtl14.Name = "GuiderCtl14";
			this.GuiderCtl14.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl14.TabIndex = 37;
			// 
			// GuiderCtl13
			// 
			this.GuiderCtl13.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl13.Key = "m4";
			this.GuiderCtl13.Location = new System.Drawing.Point(526, 31);
			this.GuiderCtl13.Name = "GuiderCtl13";
			this.GuiderCtl13.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl13.TabIndex = 36;
			// 
			// GuiderCtl16
			// 
			this.GuiderCtl16.BackColor = System.Drawing.Color.WhiteSmoke;
			this.GuiderCtl16.Key = "m3";
			this.GuiderCtl16.Location = new System.Drawing.Point(534, 154);
			this.GuiderCtl16.Name = "GuiderCtl16";
			this.GuiderCtl16.Size = new System.Drawing.Size(128, 20);
			this.GuiderCtl16.TabIndex = 36;
			// 
			// Form1
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(924, 597);
			this.Controls.Add(this.SplitContainer1);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
			this.MaximizeBox = false;
			this.Name = "Form1";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "数据汇总助手";
			this.SplitContainer1.Panel1.ResumeLayout(false);
			this.SplitContainer1.Panel2.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.SplitContainer1)).EndInit();
			this.SplitContainer1.ResumeLayout(false);
			this.Panel1.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox1)).EndInit();
			this.TabControl1.ResumeLayout(false);
			this.TabPage1.ResumeLayout(false);
			this.p_about.ResumeLayout(false);
			this.p_about.PerformLayout();
			this.GroupBox1.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox2)).EndInit();
			this.TabPage2.ResumeLayout(false);
			this.Panel2.ResumeLayout(false);
			this.Panel2.PerformLayout();
			this.GroupBox2.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox3)).EndInit();
			this.TabPage5.ResumeLayout(false);
			this.Panel5.ResumeLayout(false);
			this.Panel5.PerformLayout();
			this.GroupBox6.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox6)).EndInit();
			this.TabPage11.ResumeLayout(false);
			this.Panel12.ResumeLayout(false);
			this.Panel12.PerformLayout();
			this.GroupBox10.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox11)).EndInit();
			this.TabPage12.ResumeLayout(false);
			this.Panel13.ResumeLayout(false);
			this.Panel13.PerformLayout();
			this.GroupBox11.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox12)).EndInit();
			this.TabPage14.ResumeLayout(false);
			this.Panel15.ResumeLayout(false);
			this.Panel15.PerformLayout();
			this.GroupBox13.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox14)).EndInit();
			this.TabPage10.ResumeLayout(false);
			this.Panel11.ResumeLayout(false);
			this.Panel11.PerformLayout();
			this.GroupBox9.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox10)).EndInit();
			this.TabPageH.ResumeLayout(false);
			this.Panel9.ResumeLayout(false);
			this.Panel9.PerformLayout();
			this.GroupBox3.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox9)).EndInit();
			this.TabPage13.ResumeLayout(false);
			this.Panel14.ResumeLayout(false);
			this.Panel14.PerformLayout();
			this.GroupBox12.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox13)).EndInit();
			this.TabPage3.ResumeLayout(false);
			this.Panel3.ResumeLayout(false);
			this.Panel3.PerformLayout();
			this.GroupBox4.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox4)).EndInit();
			this.TabPage4.ResumeLayout(false);
			this.Panel4.ResumeLayout(false);
			this.Panel4.PerformLayout();
			this.GroupBox5.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox5)).EndInit();
			this.TabPage6.ResumeLayout(false);
			this.Panel6.ResumeLayout(false);
			this.Panel6.PerformLayout();
			this.GroupBox7.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox7)).EndInit();
			this.TabPage7.ResumeLayout(false);
			this.Panel7.ResumeLayout(false);
			this.Panel7.PerformLayout();
			this.GroupBox8.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox8)).EndInit();
			this.TabPage8.ResumeLayout(false);
			this.Panel10.ResumeLayout(false);
			this.Panel10.PerformLayout();
			this.TabPage15.ResumeLayout(false);
			this.Panel16.ResumeLayout(false);
			this.Panel16.PerformLayout();
			this.GroupBox14.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.PictureBox15)).EndInit();
			this.TabPage9.ResumeLayout(false);
			this.Panel8.ResumeLayout(false);
			this.Panel8.PerformLayout();
			this.ResumeLayout(false);
		}
	}
}
