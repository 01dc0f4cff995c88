<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.lvLotto = New System.Windows.Forms.ListView()
        Me.Col1 = New System.Windows.Forms.ColumnHeader()
        Me.Col2 = New System.Windows.Forms.ColumnHeader()
        Me.Col3 = New System.Windows.Forms.ColumnHeader()
        Me.Col4 = New System.Windows.Forms.ColumnHeader()
        Me.Col5 = New System.Windows.Forms.ColumnHeader()
        Me.Col6 = New System.Windows.Forms.ColumnHeader()
        Me.Col7 = New System.Windows.Forms.ColumnHeader()
        Me.Col8 = New System.Windows.Forms.ColumnHeader()
        Me.lblaantal = New System.Windows.Forms.Label()
        Me.grfall = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btndraw = New System.Windows.Forms.Button()
        Me.Hoofdmenu = New System.Windows.Forms.MenuStrip()
        Me.FileItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_online_help = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.grfall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Hoofdmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvLotto
        '
        Me.lvLotto.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Col1, Me.Col2, Me.Col3, Me.Col4, Me.Col5, Me.Col6, Me.Col7, Me.Col8})
        Me.lvLotto.Location = New System.Drawing.Point(29, 51)
        Me.lvLotto.Margin = New System.Windows.Forms.Padding(2)
        Me.lvLotto.Name = "lvLotto"
        Me.lvLotto.Size = New System.Drawing.Size(525, 153)
        Me.lvLotto.TabIndex = 0
        Me.lvLotto.UseCompatibleStateImageBehavior = False
        Me.lvLotto.View = System.Windows.Forms.View.Details
        '
        'Col1
        '
        Me.Col1.Tag = "Ball"
        Me.Col1.Text = "Ball"
        Me.Col1.Width = 70
        '
        'Col2
        '
        Me.Col2.Tag = "Range"
        Me.Col2.Text = "Range"
        Me.Col2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Col3
        '
        Me.Col3.Tag = "Modus"
        Me.Col3.Text = "Mode"
        Me.Col3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Col4
        '
        Me.Col4.Tag = "Mediaan"
        Me.Col4.Text = "Median"
        Me.Col4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Col5
        '
        Me.Col5.Tag = "Ave (WG)"
        Me.Col5.Text = "Ave (WM)"
        Me.Col5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Col6
        '
        Me.Col6.Tag = "Ave (RG)"
        Me.Col6.Text = "Ave (AM)"
        Me.Col6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Col7
        '
        Me.Col7.Text = "SD"
        Me.Col7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Col8
        '
        Me.Col8.Tag = "Colom 8"
        Me.Col8.Text = "68% (1*SD)"
        Me.Col8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Col8.Width = 80
        '
        'lblaantal
        '
        Me.lblaantal.AutoSize = True
        Me.lblaantal.Location = New System.Drawing.Point(27, 29)
        Me.lblaantal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblaantal.Name = "lblaantal"
        Me.lblaantal.Size = New System.Drawing.Size(154, 13)
        Me.lblaantal.TabIndex = 1
        Me.lblaantal.Text = "Number Of Draws In Statistics: "
        '
        'grfall
        '
        ChartArea1.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea1.AxisX.MaximumAutoSize = 45.0!
        ChartArea1.AxisX.Title = "Number on ball"
        ChartArea1.AxisY.Title = "Hit Count"
        ChartArea1.Name = "ChartArea2"
        Me.grfall.ChartAreas.Add(ChartArea1)
        Me.grfall.Location = New System.Drawing.Point(29, 229)
        Me.grfall.Margin = New System.Windows.Forms.Padding(2)
        Me.grfall.Name = "grfall"
        Series1.ChartArea = "ChartArea2"
        Series1.MarkerSize = 1
        Series1.Name = "Frequency"
        Series1.YValuesPerPoint = 5
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Me.grfall.Series.Add(Series1)
        Me.grfall.Size = New System.Drawing.Size(671, 183)
        Me.grfall.TabIndex = 2
        Me.grfall.Text = "Chart1"
        Title1.Name = "Title1"
        Title1.Text = "Total number of times a number was drawn"
        Me.grfall.Titles.Add(Title1)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(580, 51)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 42)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Apply Strategy"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btndraw
        '
        Me.btndraw.Location = New System.Drawing.Point(580, 162)
        Me.btndraw.Margin = New System.Windows.Forms.Padding(2)
        Me.btndraw.Name = "btndraw"
        Me.btndraw.Size = New System.Drawing.Size(99, 41)
        Me.btndraw.TabIndex = 4
        Me.btndraw.Text = "Draw"
        Me.btndraw.UseVisualStyleBackColor = True
        '
        'Hoofdmenu
        '
        Me.Hoofdmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileItem, Me.HelpItem})
        Me.Hoofdmenu.Location = New System.Drawing.Point(0, 0)
        Me.Hoofdmenu.Name = "Hoofdmenu"
        Me.Hoofdmenu.Padding = New System.Windows.Forms.Padding(4, 1, 0, 1)
        Me.Hoofdmenu.Size = New System.Drawing.Size(709, 24)
        Me.Hoofdmenu.TabIndex = 5
        Me.Hoofdmenu.Text = "MenuStrip1"
        '
        'FileItem
        '
        Me.FileItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitItem})
        Me.FileItem.Name = "FileItem"
        Me.FileItem.Size = New System.Drawing.Size(37, 22)
        Me.FileItem.Text = "File"
        '
        'ExitItem
        '
        Me.ExitItem.Name = "ExitItem"
        Me.ExitItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitItem.Size = New System.Drawing.Size(134, 22)
        Me.ExitItem.Text = "Exit"
        '
        'HelpItem
        '
        Me.HelpItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutItem, Me.mnu_online_help})
        Me.HelpItem.Name = "HelpItem"
        Me.HelpItem.Size = New System.Drawing.Size(44, 22)
        Me.HelpItem.Text = "Help"
        '
        'AboutItem
        '
        Me.AboutItem.Name = "AboutItem"
        Me.AboutItem.Size = New System.Drawing.Size(137, 22)
        Me.AboutItem.Text = "About"
        '
        'mnu_online_help
        '
        Me.mnu_online_help.Name = "mnu_online_help"
        Me.mnu_online_help.Size = New System.Drawing.Size(137, 22)
        Me.mnu_online_help.Text = "Online Help"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 440)
        Me.Controls.Add(Me.btndraw)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.grfall)
        Me.Controls.Add(Me.lblaantal)
        Me.Controls.Add(Me.lvLotto)
        Me.Controls.Add(Me.Hoofdmenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.Hoofdmenu
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.Text = "Blotto (NL) Lotto Jackpot Analyser"
        CType(Me.grfall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Hoofdmenu.ResumeLayout(False)
        Me.Hoofdmenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvLotto As System.Windows.Forms.ListView
    Friend WithEvents Col1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblaantal As System.Windows.Forms.Label
    Friend WithEvents grfall As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btndraw As System.Windows.Forms.Button
    Friend WithEvents Hoofdmenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_online_help As System.Windows.Forms.ToolStripMenuItem
End Class
