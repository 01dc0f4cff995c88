<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDraw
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDraw))
        Me.lvlotto = New System.Windows.Forms.ListView
        Me.Col1 = New System.Windows.Forms.ColumnHeader
        Me.Col2 = New System.Windows.Forms.ColumnHeader
        Me.Col3 = New System.Windows.Forms.ColumnHeader
        Me.Col4 = New System.Windows.Forms.ColumnHeader
        Me.Col5 = New System.Windows.Forms.ColumnHeader
        Me.Col6 = New System.Windows.Forms.ColumnHeader
        Me.Col7 = New System.Windows.Forms.ColumnHeader
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.lblpoging = New System.Windows.Forms.Label
        Me.txtgeld = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtexits = New System.Windows.Forms.TextBox
        Me.txtmaxtijd = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.txthit6 = New System.Windows.Forms.TextBox
        Me.cmdstop = New System.Windows.Forms.Button
        Me.lblbeste = New System.Windows.Forms.Label
        Me.lblhuidig = New System.Windows.Forms.Label
        Me.btn_showbest = New System.Windows.Forms.Button
        Me.btn_pause = New System.Windows.Forms.Button
        Me.btn_exit = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.text6 = New System.Windows.Forms.TextBox
        Me.text5 = New System.Windows.Forms.TextBox
        Me.text4 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtrowsfree = New System.Windows.Forms.TextBox
        Me.txtcolsfree = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btnsave = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvlotto
        '
        Me.lvlotto.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Col1, Me.Col2, Me.Col3, Me.Col4, Me.Col5, Me.Col6, Me.Col7})
        Me.lvlotto.Location = New System.Drawing.Point(148, 34)
        Me.lvlotto.Margin = New System.Windows.Forms.Padding(2)
        Me.lvlotto.Name = "lvlotto"
        Me.lvlotto.Size = New System.Drawing.Size(300, 192)
        Me.lvlotto.TabIndex = 0
        Me.lvlotto.UseCompatibleStateImageBehavior = False
        Me.lvlotto.View = System.Windows.Forms.View.Details
        '
        'Col1
        '
        Me.Col1.Text = "Row"
        Me.Col1.Width = 40
        '
        'Col2
        '
        Me.Col2.Text = "ball 1"
        Me.Col2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Col2.Width = 40
        '
        'Col3
        '
        Me.Col3.Text = "ball 2"
        Me.Col3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Col3.Width = 40
        '
        'Col4
        '
        Me.Col4.Text = "ball 3"
        Me.Col4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Col4.Width = 40
        '
        'Col5
        '
        Me.Col5.Text = "ball 4"
        Me.Col5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Col5.Width = 40
        '
        'Col6
        '
        Me.Col6.Text = "ball 5"
        Me.Col6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Col6.Width = 40
        '
        'Col7
        '
        Me.Col7.Text = "ball 6"
        Me.Col7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Col7.Width = 40
        '
        'Text11
        '
        Me.Text11.Location = New System.Drawing.Point(60, 16)
        Me.Text11.Margin = New System.Windows.Forms.Padding(2)
        Me.Text11.Name = "Text11"
        Me.Text11.Size = New System.Drawing.Size(69, 20)
        Me.Text11.TabIndex = 9
        '
        'lblpoging
        '
        Me.lblpoging.AutoSize = True
        Me.lblpoging.Location = New System.Drawing.Point(147, 19)
        Me.lblpoging.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblpoging.Name = "lblpoging"
        Me.lblpoging.Size = New System.Drawing.Size(49, 13)
        Me.lblpoging.TabIndex = 12
        Me.lblpoging.Text = "lblpoging"
        '
        'txtgeld
        '
        Me.txtgeld.Location = New System.Drawing.Point(60, 37)
        Me.txtgeld.Margin = New System.Windows.Forms.Padding(2)
        Me.txtgeld.Name = "txtgeld"
        Me.txtgeld.Size = New System.Drawing.Size(69, 20)
        Me.txtgeld.TabIndex = 13
        Me.txtgeld.Tag = "````````````"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 20)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Count"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 41)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Money"
        '
        'txtexits
        '
        Me.txtexits.Location = New System.Drawing.Point(61, 36)
        Me.txtexits.Margin = New System.Windows.Forms.Padding(2)
        Me.txtexits.Name = "txtexits"
        Me.txtexits.Size = New System.Drawing.Size(69, 20)
        Me.txtexits.TabIndex = 21
        '
        'txtmaxtijd
        '
        Me.txtmaxtijd.Location = New System.Drawing.Point(61, 14)
        Me.txtmaxtijd.Margin = New System.Windows.Forms.Padding(2)
        Me.txtmaxtijd.Name = "txtmaxtijd"
        Me.txtmaxtijd.Size = New System.Drawing.Size(69, 20)
        Me.txtmaxtijd.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 18)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Maxsecs"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 40)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Exits"
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(148, 251)
        Me.Text1.Margin = New System.Windows.Forms.Padding(2)
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(147, 89)
        Me.Text1.TabIndex = 24
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(299, 251)
        Me.Text2.Margin = New System.Windows.Forms.Padding(2)
        Me.Text2.Multiline = True
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(149, 89)
        Me.Text2.TabIndex = 25
        '
        'txthit6
        '
        Me.txthit6.Location = New System.Drawing.Point(148, 356)
        Me.txthit6.Margin = New System.Windows.Forms.Padding(2)
        Me.txthit6.Multiline = True
        Me.txthit6.Name = "txthit6"
        Me.txthit6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txthit6.Size = New System.Drawing.Size(300, 77)
        Me.txthit6.TabIndex = 26
        '
        'cmdstop
        '
        Me.cmdstop.Location = New System.Drawing.Point(464, 263)
        Me.cmdstop.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdstop.Name = "cmdstop"
        Me.cmdstop.Size = New System.Drawing.Size(95, 52)
        Me.cmdstop.TabIndex = 27
        Me.cmdstop.Text = "Stop Search"
        Me.cmdstop.UseVisualStyleBackColor = True
        '
        'lblbeste
        '
        Me.lblbeste.AutoSize = True
        Me.lblbeste.Location = New System.Drawing.Point(147, 233)
        Me.lblbeste.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblbeste.Name = "lblbeste"
        Me.lblbeste.Size = New System.Drawing.Size(43, 13)
        Me.lblbeste.TabIndex = 28
        Me.lblbeste.Tag = ""
        Me.lblbeste.Text = "lblbeste"
        '
        'lblhuidig
        '
        Me.lblhuidig.AutoSize = True
        Me.lblhuidig.Location = New System.Drawing.Point(295, 233)
        Me.lblhuidig.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblhuidig.Name = "lblhuidig"
        Me.lblhuidig.Size = New System.Drawing.Size(45, 13)
        Me.lblhuidig.TabIndex = 29
        Me.lblhuidig.Tag = ""
        Me.lblhuidig.Text = "lblhuidig"
        '
        'btn_showbest
        '
        Me.btn_showbest.Enabled = False
        Me.btn_showbest.Location = New System.Drawing.Point(463, 77)
        Me.btn_showbest.Name = "btn_showbest"
        Me.btn_showbest.Size = New System.Drawing.Size(95, 29)
        Me.btn_showbest.TabIndex = 33
        Me.btn_showbest.Text = "Show Best"
        Me.btn_showbest.UseVisualStyleBackColor = True
        '
        'btn_pause
        '
        Me.btn_pause.Location = New System.Drawing.Point(463, 34)
        Me.btn_pause.Name = "btn_pause"
        Me.btn_pause.Size = New System.Drawing.Size(95, 29)
        Me.btn_pause.TabIndex = 34
        Me.btn_pause.Text = "Pause"
        Me.btn_pause.UseVisualStyleBackColor = True
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(466, 398)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(95, 29)
        Me.btn_exit.TabIndex = 35
        Me.btn_exit.Text = "Exit"
        Me.btn_exit.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.text6)
        Me.GroupBox1.Controls.Add(Me.text5)
        Me.GroupBox1.Controls.Add(Me.text4)
        Me.GroupBox1.Controls.Add(Me.Text3)
        Me.GroupBox1.Controls.Add(Me.Text11)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtgeld)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(8, 34)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(136, 164)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wins"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 101)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "All 6 correct"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 64)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "5 correct"
        '
        'text6
        '
        Me.text6.Location = New System.Drawing.Point(60, 133)
        Me.text6.Margin = New System.Windows.Forms.Padding(2)
        Me.text6.Name = "text6"
        Me.text6.Size = New System.Drawing.Size(69, 20)
        Me.text6.TabIndex = 15
        '
        'text5
        '
        Me.text5.Location = New System.Drawing.Point(60, 116)
        Me.text5.Margin = New System.Windows.Forms.Padding(2)
        Me.text5.Name = "text5"
        Me.text5.Size = New System.Drawing.Size(69, 20)
        Me.text5.TabIndex = 14
        '
        'text4
        '
        Me.text4.Location = New System.Drawing.Point(60, 79)
        Me.text4.Margin = New System.Windows.Forms.Padding(2)
        Me.text4.Name = "text4"
        Me.text4.Size = New System.Drawing.Size(69, 20)
        Me.text4.TabIndex = 13
        '
        'Text3
        '
        Me.Text3.Location = New System.Drawing.Point(60, 62)
        Me.Text3.Margin = New System.Windows.Forms.Padding(2)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(69, 20)
        Me.Text3.TabIndex = 12
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtrowsfree)
        Me.GroupBox2.Controls.Add(Me.txtcolsfree)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Text10)
        Me.GroupBox2.Controls.Add(Me.Text9)
        Me.GroupBox2.Controls.Add(Me.Text8)
        Me.GroupBox2.Controls.Add(Me.Text7)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 202)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(136, 162)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Strategy"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 110)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "rows free"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 90)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "cols free"
        '
        'txtrowsfree
        '
        Me.txtrowsfree.Location = New System.Drawing.Point(61, 107)
        Me.txtrowsfree.Margin = New System.Windows.Forms.Padding(2)
        Me.txtrowsfree.Name = "txtrowsfree"
        Me.txtrowsfree.Size = New System.Drawing.Size(69, 20)
        Me.txtrowsfree.TabIndex = 27
        '
        'txtcolsfree
        '
        Me.txtcolsfree.Location = New System.Drawing.Point(61, 86)
        Me.txtcolsfree.Margin = New System.Windows.Forms.Padding(2)
        Me.txtcolsfree.Name = "txtcolsfree"
        Me.txtcolsfree.Size = New System.Drawing.Size(69, 20)
        Me.txtcolsfree.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 133)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Bias"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 69)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "eu-ratio"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 49)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "lh-ratio"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Sdev"
        '
        'Text10
        '
        Me.Text10.Location = New System.Drawing.Point(61, 129)
        Me.Text10.Margin = New System.Windows.Forms.Padding(2)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(69, 20)
        Me.Text10.TabIndex = 21
        '
        'Text9
        '
        Me.Text9.Location = New System.Drawing.Point(61, 65)
        Me.Text9.Margin = New System.Windows.Forms.Padding(2)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(69, 20)
        Me.Text9.TabIndex = 20
        '
        'Text8
        '
        Me.Text8.Location = New System.Drawing.Point(61, 45)
        Me.Text8.Margin = New System.Windows.Forms.Padding(2)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(69, 20)
        Me.Text8.TabIndex = 19
        '
        'Text7
        '
        Me.Text7.Location = New System.Drawing.Point(61, 24)
        Me.Text7.Margin = New System.Windows.Forms.Padding(2)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(69, 20)
        Me.Text7.TabIndex = 18
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Excell (csv)| *.csv"
        Me.SaveFileDialog1.Title = "Save best result to"
        '
        'btnsave
        '
        Me.btnsave.Enabled = False
        Me.btnsave.Location = New System.Drawing.Point(464, 112)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(2)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(93, 29)
        Me.btnsave.TabIndex = 38
        Me.btnsave.Text = "Save Best"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtexits)
        Me.GroupBox3.Controls.Add(Me.txtmaxtijd)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 369)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(136, 63)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Bail outs"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(151, 341)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "6 Correct events:"
        '
        'FrmDraw
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 458)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.btn_pause)
        Me.Controls.Add(Me.btn_showbest)
        Me.Controls.Add(Me.lblhuidig)
        Me.Controls.Add(Me.lblbeste)
        Me.Controls.Add(Me.cmdstop)
        Me.Controls.Add(Me.txthit6)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.lblpoging)
        Me.Controls.Add(Me.lvlotto)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "FrmDraw"
        Me.Text = "Blotto Generator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvlotto As System.Windows.Forms.ListView
    Friend WithEvents Col1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Text11 As System.Windows.Forms.TextBox
    Friend WithEvents lblpoging As System.Windows.Forms.Label
    Friend WithEvents txtgeld As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtexits As System.Windows.Forms.TextBox
    Friend WithEvents txtmaxtijd As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents txthit6 As System.Windows.Forms.TextBox
    Friend WithEvents cmdstop As System.Windows.Forms.Button
    Friend WithEvents lblbeste As System.Windows.Forms.Label
    Friend WithEvents lblhuidig As System.Windows.Forms.Label
    Friend WithEvents btn_showbest As System.Windows.Forms.Button
    Friend WithEvents btn_pause As System.Windows.Forms.Button
    Friend WithEvents btn_exit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents text6 As System.Windows.Forms.TextBox
    Friend WithEvents text5 As System.Windows.Forms.TextBox
    Friend WithEvents text4 As System.Windows.Forms.TextBox
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Text10 As System.Windows.Forms.TextBox
    Friend WithEvents Text9 As System.Windows.Forms.TextBox
    Friend WithEvents Text8 As System.Windows.Forms.TextBox
    Friend WithEvents Text7 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtrowsfree As System.Windows.Forms.TextBox
    Friend WithEvents txtcolsfree As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
