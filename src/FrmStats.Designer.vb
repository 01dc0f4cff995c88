<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStats
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title6 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmStats))
        Me.grfeu = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.grflh = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.grcolsfree = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.grrowsfree = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.FTab = New System.Windows.Forms.TabControl()
        Me.Tab1 = New System.Windows.Forms.TabPage()
        Me.lblavailableeu = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbeu60 = New System.Windows.Forms.ComboBox()
        Me.cmbeu51 = New System.Windows.Forms.ComboBox()
        Me.cmbeu42 = New System.Windows.Forms.ComboBox()
        Me.cmbeu33 = New System.Windows.Forms.ComboBox()
        Me.cmbeu24 = New System.Windows.Forms.ComboBox()
        Me.cmbeu15 = New System.Windows.Forms.ComboBox()
        Me.cmbeu06 = New System.Windows.Forms.ComboBox()
        Me.chkuseeu = New System.Windows.Forms.CheckBox()
        Me.Tab2 = New System.Windows.Forms.TabPage()
        Me.lblavailablelh = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmblh60 = New System.Windows.Forms.ComboBox()
        Me.cmblh51 = New System.Windows.Forms.ComboBox()
        Me.cmblh42 = New System.Windows.Forms.ComboBox()
        Me.cmblh33 = New System.Windows.Forms.ComboBox()
        Me.cmblh24 = New System.Windows.Forms.ComboBox()
        Me.cmblh15 = New System.Windows.Forms.ComboBox()
        Me.cmblh06 = New System.Windows.Forms.ComboBox()
        Me.chkuselh = New System.Windows.Forms.CheckBox()
        Me.Tab3 = New System.Windows.Forms.TabPage()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmbfreerows6 = New System.Windows.Forms.ComboBox()
        Me.lblavailablerows = New System.Windows.Forms.Label()
        Me.lblavailablecols = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmbfreerows5 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbfreerows4 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmbfreecols2 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmbfreecols1 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbfreerows3 = New System.Windows.Forms.ComboBox()
        Me.chkuserowfilter = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbfreecols0 = New System.Windows.Forms.ComboBox()
        Me.chkusecolfilter = New System.Windows.Forms.CheckBox()
        Me.Tab5 = New System.Windows.Forms.TabPage()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cmbhot = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmbfast = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmbavg = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbslow = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbdead = New System.Windows.Forms.ComboBox()
        Me.grffuzzy = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Tab6 = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbsd = New System.Windows.Forms.ComboBox()
        Me.Tab7 = New System.Windows.Forms.TabPage()
        Me.btn_default = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.chk_hit6 = New System.Windows.Forms.CheckBox()
        Me.chk_hit2 = New System.Windows.Forms.CheckBox()
        Me.chk_hit5 = New System.Windows.Forms.CheckBox()
        Me.chk_hit4 = New System.Windows.Forms.CheckBox()
        Me.chk_hit3 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.chk_6goed = New System.Windows.Forms.CheckBox()
        Me.chk_2goed = New System.Windows.Forms.CheckBox()
        Me.chk_5goed = New System.Windows.Forms.CheckBox()
        Me.chk_4goed = New System.Windows.Forms.CheckBox()
        Me.chk_3goed = New System.Windows.Forms.CheckBox()
        Me.chk_hit = New System.Windows.Forms.CheckBox()
        Me.chk_pmb = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.listaantal = New System.Windows.Forms.ComboBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.btnUndo = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.grfeu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grflh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcolsfree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grrowsfree, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FTab.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.Tab2.SuspendLayout()
        Me.Tab3.SuspendLayout()
        Me.Tab5.SuspendLayout()
        CType(Me.grffuzzy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab6.SuspendLayout()
        Me.Tab7.SuspendLayout()
        Me.SuspendLayout()
        '
        'grfeu
        '
        ChartArea1.Name = "ChartArea1"
        Me.grfeu.ChartAreas.Add(ChartArea1)
        Me.grfeu.Location = New System.Drawing.Point(5, 23)
        Me.grfeu.Margin = New System.Windows.Forms.Padding(2)
        Me.grfeu.Name = "grfeu"
        Series1.ChartArea = "ChartArea1"
        Series1.Name = "Series1"
        Me.grfeu.Series.Add(Series1)
        Me.grfeu.Size = New System.Drawing.Size(229, 170)
        Me.grfeu.TabIndex = 0
        Me.grfeu.Text = "Chart1"
        Title1.Name = "Title1"
        Title1.Text = "Ratio Even-Uneven"
        Me.grfeu.Titles.Add(Title1)
        '
        'grflh
        '
        ChartArea2.Name = "ChartArea1"
        Me.grflh.ChartAreas.Add(ChartArea2)
        Me.grflh.Location = New System.Drawing.Point(245, 23)
        Me.grflh.Margin = New System.Windows.Forms.Padding(2)
        Me.grflh.Name = "grflh"
        Series2.ChartArea = "ChartArea1"
        Series2.Name = "Series1"
        Me.grflh.Series.Add(Series2)
        Me.grflh.Size = New System.Drawing.Size(229, 170)
        Me.grflh.TabIndex = 1
        Me.grflh.Text = "Chart2"
        Title2.Name = "Title1"
        Title2.Text = "Ratio Low-High"
        Me.grflh.Titles.Add(Title2)
        '
        'grcolsfree
        '
        ChartArea3.Name = "ChartArea1"
        Me.grcolsfree.ChartAreas.Add(ChartArea3)
        Me.grcolsfree.Location = New System.Drawing.Point(5, 231)
        Me.grcolsfree.Name = "grcolsfree"
        Series3.ChartArea = "ChartArea1"
        Series3.Name = "Series1"
        Me.grcolsfree.Series.Add(Series3)
        Me.grcolsfree.Size = New System.Drawing.Size(229, 165)
        Me.grcolsfree.TabIndex = 2
        Me.grcolsfree.Text = "Chart1"
        Title3.Name = "Title1"
        Title3.Text = "Number of Free Columns"
        Me.grcolsfree.Titles.Add(Title3)
        '
        'grrowsfree
        '
        ChartArea4.Name = "ChartArea1"
        Me.grrowsfree.ChartAreas.Add(ChartArea4)
        Me.grrowsfree.Location = New System.Drawing.Point(245, 231)
        Me.grrowsfree.Name = "grrowsfree"
        Series4.ChartArea = "ChartArea1"
        Series4.Name = "Series1"
        Me.grrowsfree.Series.Add(Series4)
        Me.grrowsfree.Size = New System.Drawing.Size(229, 165)
        Me.grrowsfree.TabIndex = 3
        Me.grrowsfree.Text = "Chart1"
        Title4.Name = "Title1"
        Title4.Text = "Number of Rows Free"
        Me.grrowsfree.Titles.Add(Title4)
        '
        'FTab
        '
        Me.FTab.Controls.Add(Me.Tab1)
        Me.FTab.Controls.Add(Me.Tab2)
        Me.FTab.Controls.Add(Me.Tab3)
        Me.FTab.Controls.Add(Me.Tab5)
        Me.FTab.Controls.Add(Me.Tab6)
        Me.FTab.Controls.Add(Me.Tab7)
        Me.FTab.Location = New System.Drawing.Point(481, 36)
        Me.FTab.Name = "FTab"
        Me.FTab.SelectedIndex = 0
        Me.FTab.Size = New System.Drawing.Size(350, 359)
        Me.FTab.TabIndex = 7
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.lblavailableeu)
        Me.Tab1.Controls.Add(Me.Label7)
        Me.Tab1.Controls.Add(Me.Label6)
        Me.Tab1.Controls.Add(Me.Label5)
        Me.Tab1.Controls.Add(Me.Label4)
        Me.Tab1.Controls.Add(Me.Label3)
        Me.Tab1.Controls.Add(Me.Label2)
        Me.Tab1.Controls.Add(Me.Label1)
        Me.Tab1.Controls.Add(Me.cmbeu60)
        Me.Tab1.Controls.Add(Me.cmbeu51)
        Me.Tab1.Controls.Add(Me.cmbeu42)
        Me.Tab1.Controls.Add(Me.cmbeu33)
        Me.Tab1.Controls.Add(Me.cmbeu24)
        Me.Tab1.Controls.Add(Me.cmbeu15)
        Me.Tab1.Controls.Add(Me.cmbeu06)
        Me.Tab1.Controls.Add(Me.chkuseeu)
        Me.Tab1.Location = New System.Drawing.Point(4, 22)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab1.Size = New System.Drawing.Size(342, 333)
        Me.Tab1.TabIndex = 0
        Me.Tab1.Text = "Even-Uneven"
        Me.Tab1.UseVisualStyleBackColor = True
        '
        'lblavailableeu
        '
        Me.lblavailableeu.AutoSize = True
        Me.lblavailableeu.Location = New System.Drawing.Point(56, 266)
        Me.lblavailableeu.Name = "lblavailableeu"
        Me.lblavailableeu.Size = New System.Drawing.Size(50, 13)
        Me.lblavailableeu.TabIndex = 16
        Me.lblavailableeu.Text = "Available"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(56, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "6 even - 0 uneven"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(56, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "5 even - 1 uneven"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(56, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "4 even - 2 uneven"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(56, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "3 even - 3 uneven"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(56, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "2 even - 4 uneven"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(56, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "1 even - 5 uneven"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(56, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "0 even - 6 uneven"
        '
        'cmbeu60
        '
        Me.cmbeu60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeu60.FormattingEnabled = True
        Me.cmbeu60.Location = New System.Drawing.Point(192, 221)
        Me.cmbeu60.Name = "cmbeu60"
        Me.cmbeu60.Size = New System.Drawing.Size(41, 21)
        Me.cmbeu60.TabIndex = 7
        '
        'cmbeu51
        '
        Me.cmbeu51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeu51.FormattingEnabled = True
        Me.cmbeu51.Location = New System.Drawing.Point(192, 194)
        Me.cmbeu51.Name = "cmbeu51"
        Me.cmbeu51.Size = New System.Drawing.Size(41, 21)
        Me.cmbeu51.TabIndex = 6
        '
        'cmbeu42
        '
        Me.cmbeu42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeu42.FormattingEnabled = True
        Me.cmbeu42.Location = New System.Drawing.Point(192, 167)
        Me.cmbeu42.Name = "cmbeu42"
        Me.cmbeu42.Size = New System.Drawing.Size(41, 21)
        Me.cmbeu42.TabIndex = 5
        '
        'cmbeu33
        '
        Me.cmbeu33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeu33.FormattingEnabled = True
        Me.cmbeu33.Location = New System.Drawing.Point(192, 140)
        Me.cmbeu33.Name = "cmbeu33"
        Me.cmbeu33.Size = New System.Drawing.Size(41, 21)
        Me.cmbeu33.TabIndex = 4
        '
        'cmbeu24
        '
        Me.cmbeu24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeu24.FormattingEnabled = True
        Me.cmbeu24.Location = New System.Drawing.Point(192, 112)
        Me.cmbeu24.Name = "cmbeu24"
        Me.cmbeu24.Size = New System.Drawing.Size(41, 21)
        Me.cmbeu24.TabIndex = 3
        '
        'cmbeu15
        '
        Me.cmbeu15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeu15.FormattingEnabled = True
        Me.cmbeu15.Location = New System.Drawing.Point(192, 84)
        Me.cmbeu15.Name = "cmbeu15"
        Me.cmbeu15.Size = New System.Drawing.Size(41, 21)
        Me.cmbeu15.TabIndex = 2
        '
        'cmbeu06
        '
        Me.cmbeu06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeu06.FormattingEnabled = True
        Me.cmbeu06.Location = New System.Drawing.Point(192, 57)
        Me.cmbeu06.Name = "cmbeu06"
        Me.cmbeu06.Size = New System.Drawing.Size(41, 21)
        Me.cmbeu06.TabIndex = 1
        '
        'chkuseeu
        '
        Me.chkuseeu.AutoSize = True
        Me.chkuseeu.Location = New System.Drawing.Point(10, 29)
        Me.chkuseeu.Name = "chkuseeu"
        Me.chkuseeu.Size = New System.Drawing.Size(139, 17)
        Me.chkuseeu.TabIndex = 0
        Me.chkuseeu.Text = "Use Even-Uneven Filter"
        Me.chkuseeu.UseVisualStyleBackColor = True
        '
        'Tab2
        '
        Me.Tab2.Controls.Add(Me.lblavailablelh)
        Me.Tab2.Controls.Add(Me.Label10)
        Me.Tab2.Controls.Add(Me.Label11)
        Me.Tab2.Controls.Add(Me.Label12)
        Me.Tab2.Controls.Add(Me.Label13)
        Me.Tab2.Controls.Add(Me.Label14)
        Me.Tab2.Controls.Add(Me.Label15)
        Me.Tab2.Controls.Add(Me.Label16)
        Me.Tab2.Controls.Add(Me.cmblh60)
        Me.Tab2.Controls.Add(Me.cmblh51)
        Me.Tab2.Controls.Add(Me.cmblh42)
        Me.Tab2.Controls.Add(Me.cmblh33)
        Me.Tab2.Controls.Add(Me.cmblh24)
        Me.Tab2.Controls.Add(Me.cmblh15)
        Me.Tab2.Controls.Add(Me.cmblh06)
        Me.Tab2.Controls.Add(Me.chkuselh)
        Me.Tab2.Location = New System.Drawing.Point(4, 22)
        Me.Tab2.Name = "Tab2"
        Me.Tab2.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab2.Size = New System.Drawing.Size(342, 333)
        Me.Tab2.TabIndex = 1
        Me.Tab2.Text = "Low-High"
        Me.Tab2.UseVisualStyleBackColor = True
        '
        'lblavailablelh
        '
        Me.lblavailablelh.AutoSize = True
        Me.lblavailablelh.Location = New System.Drawing.Point(56, 266)
        Me.lblavailablelh.Name = "lblavailablelh"
        Me.lblavailablelh.Size = New System.Drawing.Size(50, 13)
        Me.lblavailablelh.TabIndex = 32
        Me.lblavailablelh.Text = "Available"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(56, 224)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "6 low - 0 high"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(56, 197)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "5 low - 1 high"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(56, 170)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "4 low - 2 high"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(56, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "3 low - 3 high"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(56, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "2 low - 4 high"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(56, 87)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "1 low - 5 high"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(56, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "0 low - 6 high"
        '
        'cmblh60
        '
        Me.cmblh60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblh60.FormattingEnabled = True
        Me.cmblh60.Location = New System.Drawing.Point(192, 221)
        Me.cmblh60.Name = "cmblh60"
        Me.cmblh60.Size = New System.Drawing.Size(41, 21)
        Me.cmblh60.TabIndex = 24
        '
        'cmblh51
        '
        Me.cmblh51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblh51.FormattingEnabled = True
        Me.cmblh51.Location = New System.Drawing.Point(192, 194)
        Me.cmblh51.Name = "cmblh51"
        Me.cmblh51.Size = New System.Drawing.Size(41, 21)
        Me.cmblh51.TabIndex = 23
        '
        'cmblh42
        '
        Me.cmblh42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblh42.FormattingEnabled = True
        Me.cmblh42.Location = New System.Drawing.Point(192, 167)
        Me.cmblh42.Name = "cmblh42"
        Me.cmblh42.Size = New System.Drawing.Size(41, 21)
        Me.cmblh42.TabIndex = 22
        '
        'cmblh33
        '
        Me.cmblh33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblh33.FormattingEnabled = True
        Me.cmblh33.Location = New System.Drawing.Point(192, 140)
        Me.cmblh33.Name = "cmblh33"
        Me.cmblh33.Size = New System.Drawing.Size(41, 21)
        Me.cmblh33.TabIndex = 21
        '
        'cmblh24
        '
        Me.cmblh24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblh24.FormattingEnabled = True
        Me.cmblh24.Location = New System.Drawing.Point(192, 112)
        Me.cmblh24.Name = "cmblh24"
        Me.cmblh24.Size = New System.Drawing.Size(41, 21)
        Me.cmblh24.TabIndex = 20
        '
        'cmblh15
        '
        Me.cmblh15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblh15.FormattingEnabled = True
        Me.cmblh15.Location = New System.Drawing.Point(192, 84)
        Me.cmblh15.Name = "cmblh15"
        Me.cmblh15.Size = New System.Drawing.Size(41, 21)
        Me.cmblh15.TabIndex = 19
        '
        'cmblh06
        '
        Me.cmblh06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmblh06.FormattingEnabled = True
        Me.cmblh06.Location = New System.Drawing.Point(192, 57)
        Me.cmblh06.Name = "cmblh06"
        Me.cmblh06.Size = New System.Drawing.Size(41, 21)
        Me.cmblh06.TabIndex = 18
        '
        'chkuselh
        '
        Me.chkuselh.AutoSize = True
        Me.chkuselh.Location = New System.Drawing.Point(10, 29)
        Me.chkuselh.Name = "chkuselh"
        Me.chkuselh.Size = New System.Drawing.Size(118, 17)
        Me.chkuselh.TabIndex = 17
        Me.chkuselh.Text = "Use Low-High Filter"
        Me.chkuselh.UseVisualStyleBackColor = True
        '
        'Tab3
        '
        Me.Tab3.Controls.Add(Me.Label22)
        Me.Tab3.Controls.Add(Me.cmbfreerows6)
        Me.Tab3.Controls.Add(Me.lblavailablerows)
        Me.Tab3.Controls.Add(Me.lblavailablecols)
        Me.Tab3.Controls.Add(Me.Label21)
        Me.Tab3.Controls.Add(Me.cmbfreerows5)
        Me.Tab3.Controls.Add(Me.Label20)
        Me.Tab3.Controls.Add(Me.cmbfreerows4)
        Me.Tab3.Controls.Add(Me.Label19)
        Me.Tab3.Controls.Add(Me.cmbfreecols2)
        Me.Tab3.Controls.Add(Me.Label17)
        Me.Tab3.Controls.Add(Me.cmbfreecols1)
        Me.Tab3.Controls.Add(Me.Label9)
        Me.Tab3.Controls.Add(Me.cmbfreerows3)
        Me.Tab3.Controls.Add(Me.chkuserowfilter)
        Me.Tab3.Controls.Add(Me.Label18)
        Me.Tab3.Controls.Add(Me.cmbfreecols0)
        Me.Tab3.Controls.Add(Me.chkusecolfilter)
        Me.Tab3.Location = New System.Drawing.Point(4, 22)
        Me.Tab3.Name = "Tab3"
        Me.Tab3.Size = New System.Drawing.Size(342, 333)
        Me.Tab3.TabIndex = 2
        Me.Tab3.Text = "Columns/Rows"
        Me.Tab3.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(56, 278)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(119, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Number of 6 Free Rows"
        '
        'cmbfreerows6
        '
        Me.cmbfreerows6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfreerows6.FormattingEnabled = True
        Me.cmbfreerows6.Location = New System.Drawing.Point(192, 275)
        Me.cmbfreerows6.Name = "cmbfreerows6"
        Me.cmbfreerows6.Size = New System.Drawing.Size(41, 21)
        Me.cmbfreerows6.TabIndex = 29
        '
        'lblavailablerows
        '
        Me.lblavailablerows.AutoSize = True
        Me.lblavailablerows.Location = New System.Drawing.Point(57, 307)
        Me.lblavailablerows.Name = "lblavailablerows"
        Me.lblavailablerows.Size = New System.Drawing.Size(77, 13)
        Me.lblavailablerows.TabIndex = 28
        Me.lblavailablerows.Text = "AvailableRows"
        '
        'lblavailablecols
        '
        Me.lblavailablecols.AutoSize = True
        Me.lblavailablecols.Location = New System.Drawing.Point(59, 143)
        Me.lblavailablecols.Name = "lblavailablecols"
        Me.lblavailablecols.Size = New System.Drawing.Size(69, 13)
        Me.lblavailablecols.TabIndex = 27
        Me.lblavailablecols.Text = "Availablecols"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(56, 252)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(119, 13)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Number of 5 Free Rows"
        '
        'cmbfreerows5
        '
        Me.cmbfreerows5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfreerows5.FormattingEnabled = True
        Me.cmbfreerows5.Location = New System.Drawing.Point(192, 249)
        Me.cmbfreerows5.Name = "cmbfreerows5"
        Me.cmbfreerows5.Size = New System.Drawing.Size(41, 21)
        Me.cmbfreerows5.TabIndex = 25
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(56, 226)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(119, 13)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Number of 4 Free Rows"
        '
        'cmbfreerows4
        '
        Me.cmbfreerows4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfreerows4.FormattingEnabled = True
        Me.cmbfreerows4.Location = New System.Drawing.Point(192, 223)
        Me.cmbfreerows4.Name = "cmbfreerows4"
        Me.cmbfreerows4.Size = New System.Drawing.Size(41, 21)
        Me.cmbfreerows4.TabIndex = 23
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(56, 114)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(132, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Number of 2 Free Columns"
        '
        'cmbfreecols2
        '
        Me.cmbfreecols2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfreecols2.FormattingEnabled = True
        Me.cmbfreecols2.Location = New System.Drawing.Point(192, 111)
        Me.cmbfreecols2.Name = "cmbfreecols2"
        Me.cmbfreecols2.Size = New System.Drawing.Size(41, 21)
        Me.cmbfreecols2.TabIndex = 21
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(56, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(132, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Number of 1 Free Columns"
        '
        'cmbfreecols1
        '
        Me.cmbfreecols1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfreecols1.FormattingEnabled = True
        Me.cmbfreecols1.Location = New System.Drawing.Point(192, 84)
        Me.cmbfreecols1.Name = "cmbfreecols1"
        Me.cmbfreecols1.Size = New System.Drawing.Size(41, 21)
        Me.cmbfreecols1.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(56, 201)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Number of 3 Free Rows"
        '
        'cmbfreerows3
        '
        Me.cmbfreerows3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfreerows3.FormattingEnabled = True
        Me.cmbfreerows3.Location = New System.Drawing.Point(192, 198)
        Me.cmbfreerows3.Name = "cmbfreerows3"
        Me.cmbfreerows3.Size = New System.Drawing.Size(41, 21)
        Me.cmbfreerows3.TabIndex = 17
        '
        'chkuserowfilter
        '
        Me.chkuserowfilter.AutoSize = True
        Me.chkuserowfilter.Location = New System.Drawing.Point(10, 170)
        Me.chkuserowfilter.Name = "chkuserowfilter"
        Me.chkuserowfilter.Size = New System.Drawing.Size(95, 17)
        Me.chkuserowfilter.TabIndex = 16
        Me.chkuserowfilter.Text = "Use Row Filter"
        Me.chkuserowfilter.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(56, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(132, 13)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Number of 0 Free Columns"
        '
        'cmbfreecols0
        '
        Me.cmbfreecols0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfreecols0.FormattingEnabled = True
        Me.cmbfreecols0.Location = New System.Drawing.Point(192, 57)
        Me.cmbfreecols0.Name = "cmbfreecols0"
        Me.cmbfreecols0.Size = New System.Drawing.Size(41, 21)
        Me.cmbfreecols0.TabIndex = 12
        '
        'chkusecolfilter
        '
        Me.chkusecolfilter.AutoSize = True
        Me.chkusecolfilter.Location = New System.Drawing.Point(10, 29)
        Me.chkusecolfilter.Name = "chkusecolfilter"
        Me.chkusecolfilter.Size = New System.Drawing.Size(108, 17)
        Me.chkusecolfilter.TabIndex = 11
        Me.chkusecolfilter.Text = "Use Column Filter"
        Me.chkusecolfilter.UseVisualStyleBackColor = True
        '
        'Tab5
        '
        Me.Tab5.Controls.Add(Me.Label27)
        Me.Tab5.Controls.Add(Me.cmbhot)
        Me.Tab5.Controls.Add(Me.Label26)
        Me.Tab5.Controls.Add(Me.cmbfast)
        Me.Tab5.Controls.Add(Me.Label25)
        Me.Tab5.Controls.Add(Me.cmbavg)
        Me.Tab5.Controls.Add(Me.Label24)
        Me.Tab5.Controls.Add(Me.cmbslow)
        Me.Tab5.Controls.Add(Me.Label23)
        Me.Tab5.Controls.Add(Me.cmbdead)
        Me.Tab5.Controls.Add(Me.grffuzzy)
        Me.Tab5.Location = New System.Drawing.Point(4, 22)
        Me.Tab5.Name = "Tab5"
        Me.Tab5.Size = New System.Drawing.Size(342, 333)
        Me.Tab5.TabIndex = 4
        Me.Tab5.Text = "Bias"
        Me.Tab5.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(55, 127)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 13)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "5. Hot"
        '
        'cmbhot
        '
        Me.cmbhot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbhot.FormattingEnabled = True
        Me.cmbhot.Location = New System.Drawing.Point(192, 124)
        Me.cmbhot.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbhot.Name = "cmbhot"
        Me.cmbhot.Size = New System.Drawing.Size(41, 21)
        Me.cmbhot.TabIndex = 10
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(55, 105)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 13)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "4. Fast"
        '
        'cmbfast
        '
        Me.cmbfast.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfast.FormattingEnabled = True
        Me.cmbfast.Location = New System.Drawing.Point(192, 102)
        Me.cmbfast.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbfast.Name = "cmbfast"
        Me.cmbfast.Size = New System.Drawing.Size(41, 21)
        Me.cmbfast.TabIndex = 8
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(55, 83)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(59, 13)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "3. Average"
        '
        'cmbavg
        '
        Me.cmbavg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbavg.FormattingEnabled = True
        Me.cmbavg.Location = New System.Drawing.Point(192, 80)
        Me.cmbavg.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbavg.Name = "cmbavg"
        Me.cmbavg.Size = New System.Drawing.Size(41, 21)
        Me.cmbavg.TabIndex = 6
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(55, 61)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "2. Slow"
        '
        'cmbslow
        '
        Me.cmbslow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbslow.FormattingEnabled = True
        Me.cmbslow.Location = New System.Drawing.Point(192, 58)
        Me.cmbslow.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbslow.Name = "cmbslow"
        Me.cmbslow.Size = New System.Drawing.Size(41, 21)
        Me.cmbslow.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(55, 39)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "1. Dead"
        '
        'cmbdead
        '
        Me.cmbdead.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdead.FormattingEnabled = True
        Me.cmbdead.Location = New System.Drawing.Point(192, 36)
        Me.cmbdead.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbdead.Name = "cmbdead"
        Me.cmbdead.Size = New System.Drawing.Size(41, 21)
        Me.cmbdead.TabIndex = 2
        '
        'grffuzzy
        '
        ChartArea5.Name = "ChartArea1"
        Me.grffuzzy.ChartAreas.Add(ChartArea5)
        Me.grffuzzy.Location = New System.Drawing.Point(21, 146)
        Me.grffuzzy.Margin = New System.Windows.Forms.Padding(2)
        Me.grffuzzy.Name = "grffuzzy"
        Series5.ChartArea = "ChartArea1"
        Series5.Name = "Series1"
        Me.grffuzzy.Series.Add(Series5)
        Me.grffuzzy.Size = New System.Drawing.Size(240, 188)
        Me.grffuzzy.TabIndex = 1
        Me.grffuzzy.Text = "Chart1"
        Title5.Name = "Title1"
        Title5.Text = "Relative Bias Levels from Dead to Hot"
        Title6.Name = "Title2"
        Title6.Text = "Each Class shows its % in partaking in a draw"
        Me.grffuzzy.Titles.Add(Title5)
        Me.grffuzzy.Titles.Add(Title6)
        '
        'Tab6
        '
        Me.Tab6.Controls.Add(Me.Label28)
        Me.Tab6.Controls.Add(Me.cmbsd)
        Me.Tab6.Location = New System.Drawing.Point(4, 22)
        Me.Tab6.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab6.Name = "Tab6"
        Me.Tab6.Size = New System.Drawing.Size(342, 333)
        Me.Tab6.TabIndex = 5
        Me.Tab6.Text = "SD"
        Me.Tab6.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(35, 42)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 13)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Standard Deviation"
        '
        'cmbsd
        '
        Me.cmbsd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsd.FormattingEnabled = True
        Me.cmbsd.Location = New System.Drawing.Point(181, 36)
        Me.cmbsd.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbsd.Name = "cmbsd"
        Me.cmbsd.Size = New System.Drawing.Size(41, 21)
        Me.cmbsd.TabIndex = 0
        '
        'Tab7
        '
        Me.Tab7.Controls.Add(Me.btn_default)
        Me.Tab7.Controls.Add(Me.Label31)
        Me.Tab7.Controls.Add(Me.chk_hit6)
        Me.Tab7.Controls.Add(Me.chk_hit2)
        Me.Tab7.Controls.Add(Me.chk_hit5)
        Me.Tab7.Controls.Add(Me.chk_hit4)
        Me.Tab7.Controls.Add(Me.chk_hit3)
        Me.Tab7.Controls.Add(Me.Label30)
        Me.Tab7.Controls.Add(Me.TextBox5)
        Me.Tab7.Controls.Add(Me.TextBox4)
        Me.Tab7.Controls.Add(Me.TextBox3)
        Me.Tab7.Controls.Add(Me.TextBox2)
        Me.Tab7.Controls.Add(Me.TextBox1)
        Me.Tab7.Controls.Add(Me.chk_6goed)
        Me.Tab7.Controls.Add(Me.chk_2goed)
        Me.Tab7.Controls.Add(Me.chk_5goed)
        Me.Tab7.Controls.Add(Me.chk_4goed)
        Me.Tab7.Controls.Add(Me.chk_3goed)
        Me.Tab7.Controls.Add(Me.chk_hit)
        Me.Tab7.Controls.Add(Me.chk_pmb)
        Me.Tab7.Controls.Add(Me.Label29)
        Me.Tab7.Location = New System.Drawing.Point(4, 22)
        Me.Tab7.Name = "Tab7"
        Me.Tab7.Size = New System.Drawing.Size(342, 333)
        Me.Tab7.TabIndex = 6
        Me.Tab7.Text = "Best"
        Me.Tab7.UseVisualStyleBackColor = True
        '
        'btn_default
        '
        Me.btn_default.Location = New System.Drawing.Point(237, 297)
        Me.btn_default.Name = "btn_default"
        Me.btn_default.Size = New System.Drawing.Size(99, 27)
        Me.btn_default.TabIndex = 22
        Me.btn_default.Text = "Restore Default"
        Me.btn_default.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 25)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(161, 13)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "(check what should be included)"
        '
        'chk_hit6
        '
        Me.chk_hit6.AutoSize = True
        Me.chk_hit6.Location = New System.Drawing.Point(49, 307)
        Me.chk_hit6.Name = "chk_hit6"
        Me.chk_hit6.Size = New System.Drawing.Size(111, 17)
        Me.chk_hit6.TabIndex = 20
        Me.chk_hit6.Text = "6 correct numbers"
        Me.chk_hit6.UseVisualStyleBackColor = True
        '
        'chk_hit2
        '
        Me.chk_hit2.AutoSize = True
        Me.chk_hit2.Location = New System.Drawing.Point(49, 216)
        Me.chk_hit2.Name = "chk_hit2"
        Me.chk_hit2.Size = New System.Drawing.Size(111, 17)
        Me.chk_hit2.TabIndex = 19
        Me.chk_hit2.Text = "2 correct numbers"
        Me.chk_hit2.UseVisualStyleBackColor = True
        '
        'chk_hit5
        '
        Me.chk_hit5.AutoSize = True
        Me.chk_hit5.Location = New System.Drawing.Point(49, 283)
        Me.chk_hit5.Name = "chk_hit5"
        Me.chk_hit5.Size = New System.Drawing.Size(111, 17)
        Me.chk_hit5.TabIndex = 18
        Me.chk_hit5.Text = "5 correct numbers"
        Me.chk_hit5.UseVisualStyleBackColor = True
        '
        'chk_hit4
        '
        Me.chk_hit4.AutoSize = True
        Me.chk_hit4.Location = New System.Drawing.Point(49, 260)
        Me.chk_hit4.Name = "chk_hit4"
        Me.chk_hit4.Size = New System.Drawing.Size(111, 17)
        Me.chk_hit4.TabIndex = 17
        Me.chk_hit4.Text = "4 correct numbers"
        Me.chk_hit4.UseVisualStyleBackColor = True
        '
        'chk_hit3
        '
        Me.chk_hit3.AutoSize = True
        Me.chk_hit3.Location = New System.Drawing.Point(49, 237)
        Me.chk_hit3.Name = "chk_hit3"
        Me.chk_hit3.Size = New System.Drawing.Size(111, 17)
        Me.chk_hit3.TabIndex = 16
        Me.chk_hit3.Text = "3 correct numbers"
        Me.chk_hit3.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(171, 51)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(76, 13)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "Amount in Win"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(174, 159)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox5.Size = New System.Drawing.Size(91, 20)
        Me.TextBox5.TabIndex = 14
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(174, 136)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox4.Size = New System.Drawing.Size(91, 20)
        Me.TextBox4.TabIndex = 13
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(174, 112)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(91, 20)
        Me.TextBox3.TabIndex = 12
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(174, 89)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox2.Size = New System.Drawing.Size(91, 20)
        Me.TextBox2.TabIndex = 11
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(174, 67)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(91, 20)
        Me.TextBox1.TabIndex = 10
        '
        'chk_6goed
        '
        Me.chk_6goed.AutoSize = True
        Me.chk_6goed.Location = New System.Drawing.Point(49, 158)
        Me.chk_6goed.Name = "chk_6goed"
        Me.chk_6goed.Size = New System.Drawing.Size(111, 17)
        Me.chk_6goed.TabIndex = 9
        Me.chk_6goed.Text = "6 correct numbers"
        Me.chk_6goed.UseVisualStyleBackColor = True
        '
        'chk_2goed
        '
        Me.chk_2goed.AutoSize = True
        Me.chk_2goed.Location = New System.Drawing.Point(49, 67)
        Me.chk_2goed.Name = "chk_2goed"
        Me.chk_2goed.Size = New System.Drawing.Size(111, 17)
        Me.chk_2goed.TabIndex = 8
        Me.chk_2goed.Text = "2 correct numbers"
        Me.chk_2goed.UseVisualStyleBackColor = True
        '
        'chk_5goed
        '
        Me.chk_5goed.AutoSize = True
        Me.chk_5goed.Location = New System.Drawing.Point(49, 134)
        Me.chk_5goed.Name = "chk_5goed"
        Me.chk_5goed.Size = New System.Drawing.Size(111, 17)
        Me.chk_5goed.TabIndex = 7
        Me.chk_5goed.Text = "5 correct numbers"
        Me.chk_5goed.UseVisualStyleBackColor = True
        '
        'chk_4goed
        '
        Me.chk_4goed.AutoSize = True
        Me.chk_4goed.Location = New System.Drawing.Point(49, 111)
        Me.chk_4goed.Name = "chk_4goed"
        Me.chk_4goed.Size = New System.Drawing.Size(111, 17)
        Me.chk_4goed.TabIndex = 6
        Me.chk_4goed.Text = "4 correct numbers"
        Me.chk_4goed.UseVisualStyleBackColor = True
        '
        'chk_3goed
        '
        Me.chk_3goed.AutoSize = True
        Me.chk_3goed.Location = New System.Drawing.Point(49, 88)
        Me.chk_3goed.Name = "chk_3goed"
        Me.chk_3goed.Size = New System.Drawing.Size(111, 17)
        Me.chk_3goed.TabIndex = 5
        Me.chk_3goed.Text = "3 correct numbers"
        Me.chk_3goed.UseVisualStyleBackColor = True
        '
        'chk_hit
        '
        Me.chk_hit.AutoSize = True
        Me.chk_hit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_hit.Location = New System.Drawing.Point(28, 190)
        Me.chk_hit.Name = "chk_hit"
        Me.chk_hit.Size = New System.Drawing.Size(118, 17)
        Me.chk_hit.TabIndex = 4
        Me.chk_hit.Text = "Hit Count Based"
        Me.chk_hit.UseVisualStyleBackColor = True
        '
        'chk_pmb
        '
        Me.chk_pmb.AutoSize = True
        Me.chk_pmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_pmb.Location = New System.Drawing.Point(28, 41)
        Me.chk_pmb.Name = "chk_pmb"
        Me.chk_pmb.Size = New System.Drawing.Size(134, 17)
        Me.chk_pmb.TabIndex = 3
        Me.chk_pmb.Text = "Prize Money Based"
        Me.chk_pmb.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(237, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Define what Blotto should define as best"
        '
        'listaantal
        '
        Me.listaantal.FormattingEnabled = True
        Me.listaantal.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40"})
        Me.listaantal.Location = New System.Drawing.Point(705, 9)
        Me.listaantal.Name = "listaantal"
        Me.listaantal.Size = New System.Drawing.Size(87, 21)
        Me.listaantal.TabIndex = 8
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(636, 412)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 24)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(722, 412)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(80, 24)
        Me.BtnClose.TabIndex = 10
        Me.BtnClose.Text = "&Close"
        Me.BtnClose.UseVisualStyleBackColor = True
        '
        'btnUndo
        '
        Me.btnUndo.Enabled = False
        Me.btnUndo.Location = New System.Drawing.Point(550, 412)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(80, 24)
        Me.btnUndo.TabIndex = 11
        Me.btnUndo.Text = "&Undo"
        Me.btnUndo.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(566, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Number of Rows to draw:"
        '
        'FrmStats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 474)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnUndo)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.listaantal)
        Me.Controls.Add(Me.FTab)
        Me.Controls.Add(Me.grrowsfree)
        Me.Controls.Add(Me.grcolsfree)
        Me.Controls.Add(Me.grflh)
        Me.Controls.Add(Me.grfeu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmStats"
        Me.Text = "Strategy Settings"
        CType(Me.grfeu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grflh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcolsfree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grrowsfree, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FTab.ResumeLayout(False)
        Me.Tab1.ResumeLayout(False)
        Me.Tab1.PerformLayout()
        Me.Tab2.ResumeLayout(False)
        Me.Tab2.PerformLayout()
        Me.Tab3.ResumeLayout(False)
        Me.Tab3.PerformLayout()
        Me.Tab5.ResumeLayout(False)
        Me.Tab5.PerformLayout()
        CType(Me.grffuzzy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab6.ResumeLayout(False)
        Me.Tab6.PerformLayout()
        Me.Tab7.ResumeLayout(False)
        Me.Tab7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grfeu As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents grflh As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents grcolsfree As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents grrowsfree As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents FTab As System.Windows.Forms.TabControl
    Friend WithEvents Tab1 As System.Windows.Forms.TabPage
    Friend WithEvents Tab2 As System.Windows.Forms.TabPage
    Friend WithEvents Tab3 As System.Windows.Forms.TabPage
    Friend WithEvents Tab5 As System.Windows.Forms.TabPage
    Friend WithEvents listaantal As System.Windows.Forms.ComboBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents btnUndo As System.Windows.Forms.Button
    Friend WithEvents chkuseeu As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbeu60 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbeu51 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbeu42 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbeu33 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbeu24 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbeu15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbeu06 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblavailableeu As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblavailablelh As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmblh60 As System.Windows.Forms.ComboBox
    Friend WithEvents cmblh51 As System.Windows.Forms.ComboBox
    Friend WithEvents cmblh42 As System.Windows.Forms.ComboBox
    Friend WithEvents cmblh33 As System.Windows.Forms.ComboBox
    Friend WithEvents cmblh24 As System.Windows.Forms.ComboBox
    Friend WithEvents cmblh15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmblh06 As System.Windows.Forms.ComboBox
    Friend WithEvents chkuselh As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbfreecols0 As System.Windows.Forms.ComboBox
    Friend WithEvents chkusecolfilter As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbfreerows3 As System.Windows.Forms.ComboBox
    Friend WithEvents chkuserowfilter As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmbfreerows5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmbfreerows4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbfreecols2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbfreecols1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblavailablerows As System.Windows.Forms.Label
    Friend WithEvents lblavailablecols As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbfreerows6 As System.Windows.Forms.ComboBox
    Friend WithEvents grffuzzy As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbdead As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmbhot As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmbfast As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmbavg As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmbslow As System.Windows.Forms.ComboBox
    Friend WithEvents Tab6 As System.Windows.Forms.TabPage
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cmbsd As System.Windows.Forms.ComboBox
    Friend WithEvents Tab7 As System.Windows.Forms.TabPage
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents chk_hit As System.Windows.Forms.CheckBox
    Friend WithEvents chk_pmb As System.Windows.Forms.CheckBox
    Friend WithEvents chk_2goed As System.Windows.Forms.CheckBox
    Friend WithEvents chk_5goed As System.Windows.Forms.CheckBox
    Friend WithEvents chk_4goed As System.Windows.Forms.CheckBox
    Friend WithEvents chk_3goed As System.Windows.Forms.CheckBox
    Friend WithEvents chk_6goed As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents chk_hit6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_hit2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_hit5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_hit4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_hit3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btn_default As System.Windows.Forms.Button
End Class
