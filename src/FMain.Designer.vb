<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FMain))
        Me.btnPrint = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboHTMLTemplate = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboReport = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblSelectDive = New System.Windows.Forms.Label
        Me.lstDives = New System.Windows.Forms.ListBox
        Me.btnLoad = New System.Windows.Forms.Button
        Me.cboUsers = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDiveStart = New System.Windows.Forms.TextBox
        Me.txtDiveEnd = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtLokalita = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.chkOpenHTMLinIE = New System.Windows.Forms.CheckBox
        Me.chkLoadDivesAutomat = New System.Windows.Forms.CheckBox
        Me.txtTotalDiveTimeAdd = New System.Windows.Forms.NumericUpDown
        Me.txtDiveNumAdd = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnHTMLTemplatePathBrw = New System.Windows.Forms.Button
        Me.btnReportPathBrw = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtDBpwd = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnDBPathBrw = New System.Windows.Forms.Button
        Me.txtDBPath = New System.Windows.Forms.TextBox
        Me.txtHTMLTemplates = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtReportPath = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnExport2HTML = New System.Windows.Forms.Button
        Me.lblAbout = New System.Windows.Forms.LinkLabel
        Me.chkMultipleReport = New System.Windows.Forms.CheckBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.txtTotalDiveTimeAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiveNumAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(29, 372)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(125, 23)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "Tisk sestavy"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(322, 363)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.cboHTMLTemplate)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.cboReport)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.lblSelectDive)
        Me.TabPage1.Controls.Add(Me.lstDives)
        Me.TabPage1.Controls.Add(Me.btnLoad)
        Me.TabPage1.Controls.Add(Me.cboUsers)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtDiveStart)
        Me.TabPage1.Controls.Add(Me.txtDiveEnd)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtLokalita)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(314, 337)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "0"
        Me.TabPage1.Text = "Hlavní"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Potápěč:"
        '
        'cboHTMLTemplate
        '
        Me.cboHTMLTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHTMLTemplate.FormattingEnabled = True
        Me.cboHTMLTemplate.Location = New System.Drawing.Point(131, 310)
        Me.cboHTMLTemplate.Name = "cboHTMLTemplate"
        Me.cboHTMLTemplate.Size = New System.Drawing.Size(180, 21)
        Me.cboHTMLTemplate.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 313)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Vyber HTML předlohu"
        '
        'cboReport
        '
        Me.cboReport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReport.FormattingEnabled = True
        Me.cboReport.Location = New System.Drawing.Point(131, 283)
        Me.cboReport.Name = "cboReport"
        Me.cboReport.Size = New System.Drawing.Size(180, 21)
        Me.cboReport.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 286)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Vyber sestavu"
        '
        'lblSelectDive
        '
        Me.lblSelectDive.AutoSize = True
        Me.lblSelectDive.Location = New System.Drawing.Point(3, 39)
        Me.lblSelectDive.Name = "lblSelectDive"
        Me.lblSelectDive.Size = New System.Drawing.Size(64, 13)
        Me.lblSelectDive.TabIndex = 18
        Me.lblSelectDive.Text = "Vyber ponor"
        '
        'lstDives
        '
        Me.lstDives.FormattingEnabled = True
        Me.lstDives.Location = New System.Drawing.Point(18, 55)
        Me.lstDives.Name = "lstDives"
        Me.lstDives.Size = New System.Drawing.Size(290, 160)
        Me.lstDives.TabIndex = 10
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(233, 9)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 9
        Me.btnLoad.Text = "Načti ponory"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'cboUsers
        '
        Me.cboUsers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUsers.FormattingEnabled = True
        Me.cboUsers.Location = New System.Drawing.Point(71, 11)
        Me.cboUsers.Name = "cboUsers"
        Me.cboUsers.Size = New System.Drawing.Size(156, 21)
        Me.cboUsers.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Lokalita:"
        '
        'txtDiveStart
        '
        Me.txtDiveStart.Location = New System.Drawing.Point(102, 221)
        Me.txtDiveStart.Name = "txtDiveStart"
        Me.txtDiveStart.ReadOnly = True
        Me.txtDiveStart.Size = New System.Drawing.Size(100, 20)
        Me.txtDiveStart.TabIndex = 16
        '
        'txtDiveEnd
        '
        Me.txtDiveEnd.Location = New System.Drawing.Point(208, 221)
        Me.txtDiveEnd.Name = "txtDiveEnd"
        Me.txtDiveEnd.ReadOnly = True
        Me.txtDiveEnd.Size = New System.Drawing.Size(100, 20)
        Me.txtDiveEnd.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 224)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Začátek/konec:"
        '
        'txtLokalita
        '
        Me.txtLokalita.Location = New System.Drawing.Point(61, 245)
        Me.txtLokalita.Name = "txtLokalita"
        Me.txtLokalita.ReadOnly = True
        Me.txtLokalita.Size = New System.Drawing.Size(247, 20)
        Me.txtLokalita.TabIndex = 15
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.chkMultipleReport)
        Me.TabPage2.Controls.Add(Me.chkOpenHTMLinIE)
        Me.TabPage2.Controls.Add(Me.chkLoadDivesAutomat)
        Me.TabPage2.Controls.Add(Me.txtTotalDiveTimeAdd)
        Me.TabPage2.Controls.Add(Me.txtDiveNumAdd)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.btnHTMLTemplatePathBrw)
        Me.TabPage2.Controls.Add(Me.btnReportPathBrw)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txtDBpwd)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.btnDBPathBrw)
        Me.TabPage2.Controls.Add(Me.txtDBPath)
        Me.TabPage2.Controls.Add(Me.txtHTMLTemplates)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.txtReportPath)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(314, 337)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "0"
        Me.TabPage2.Text = "Nastavení"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'chkOpenHTMLinIE
        '
        Me.chkOpenHTMLinIE.AutoSize = True
        Me.chkOpenHTMLinIE.Location = New System.Drawing.Point(7, 225)
        Me.chkOpenHTMLinIE.Name = "chkOpenHTMLinIE"
        Me.chkOpenHTMLinIE.Size = New System.Drawing.Size(227, 17)
        Me.chkOpenHTMLinIE.TabIndex = 33
        Me.chkOpenHTMLinIE.Text = "Otevřít HTML sestavy v Internet Exploreru"
        Me.chkOpenHTMLinIE.UseVisualStyleBackColor = True
        '
        'chkLoadDivesAutomat
        '
        Me.chkLoadDivesAutomat.AutoSize = True
        Me.chkLoadDivesAutomat.Checked = True
        Me.chkLoadDivesAutomat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLoadDivesAutomat.Location = New System.Drawing.Point(8, 202)
        Me.chkLoadDivesAutomat.Name = "chkLoadDivesAutomat"
        Me.chkLoadDivesAutomat.Size = New System.Drawing.Size(153, 17)
        Me.chkLoadDivesAutomat.TabIndex = 32
        Me.chkLoadDivesAutomat.Text = "Nahrát ponory automaticky"
        Me.chkLoadDivesAutomat.UseVisualStyleBackColor = True
        '
        'txtTotalDiveTimeAdd
        '
        Me.txtTotalDiveTimeAdd.Location = New System.Drawing.Point(130, 306)
        Me.txtTotalDiveTimeAdd.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.txtTotalDiveTimeAdd.Name = "txtTotalDiveTimeAdd"
        Me.txtTotalDiveTimeAdd.Size = New System.Drawing.Size(149, 20)
        Me.txtTotalDiveTimeAdd.TabIndex = 31
        Me.txtTotalDiveTimeAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiveNumAdd
        '
        Me.txtDiveNumAdd.Location = New System.Drawing.Point(129, 280)
        Me.txtDiveNumAdd.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.txtDiveNumAdd.Name = "txtDiveNumAdd"
        Me.txtDiveNumAdd.Size = New System.Drawing.Size(149, 20)
        Me.txtDiveNumAdd.TabIndex = 31
        Me.txtDiveNumAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(283, 282)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "sec"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(4, 308)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Celkový čas ponorů +"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 282)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Počet ponorů +"
        '
        'btnHTMLTemplatePathBrw
        '
        Me.btnHTMLTemplatePathBrw.Location = New System.Drawing.Point(283, 125)
        Me.btnHTMLTemplatePathBrw.Name = "btnHTMLTemplatePathBrw"
        Me.btnHTMLTemplatePathBrw.Size = New System.Drawing.Size(25, 23)
        Me.btnHTMLTemplatePathBrw.TabIndex = 26
        Me.btnHTMLTemplatePathBrw.Text = "..."
        Me.btnHTMLTemplatePathBrw.UseVisualStyleBackColor = True
        '
        'btnReportPathBrw
        '
        Me.btnReportPathBrw.Location = New System.Drawing.Point(283, 76)
        Me.btnReportPathBrw.Name = "btnReportPathBrw"
        Me.btnReportPathBrw.Size = New System.Drawing.Size(25, 23)
        Me.btnReportPathBrw.TabIndex = 25
        Me.btnReportPathBrw.Text = "..."
        Me.btnReportPathBrw.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 169)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 13)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Heslo k BRAVANIA databázi"
        '
        'txtDBpwd
        '
        Me.txtDBpwd.Location = New System.Drawing.Point(129, 166)
        Me.txtDBpwd.Name = "txtDBpwd"
        Me.txtDBpwd.Size = New System.Drawing.Size(177, 20)
        Me.txtDBpwd.TabIndex = 23
        Me.txtDBpwd.Text = "(Default)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Cesta k BRAVANIA databázi"
        '
        'btnDBPathBrw
        '
        Me.btnDBPathBrw.Location = New System.Drawing.Point(283, 26)
        Me.btnDBPathBrw.Name = "btnDBPathBrw"
        Me.btnDBPathBrw.Size = New System.Drawing.Size(25, 23)
        Me.btnDBPathBrw.TabIndex = 21
        Me.btnDBPathBrw.Text = "..."
        Me.btnDBPathBrw.UseVisualStyleBackColor = True
        '
        'txtDBPath
        '
        Me.txtDBPath.Location = New System.Drawing.Point(18, 28)
        Me.txtDBPath.Name = "txtDBPath"
        Me.txtDBPath.ReadOnly = True
        Me.txtDBPath.Size = New System.Drawing.Size(262, 20)
        Me.txtDBPath.TabIndex = 20
        '
        'txtHTMLTemplates
        '
        Me.txtHTMLTemplates.Location = New System.Drawing.Point(18, 126)
        Me.txtHTMLTemplates.Name = "txtHTMLTemplates"
        Me.txtHTMLTemplates.ReadOnly = True
        Me.txtHTMLTemplates.Size = New System.Drawing.Size(263, 20)
        Me.txtHTMLTemplates.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Cesta k adresáři s HTML předlohami"
        '
        'txtReportPath
        '
        Me.txtReportPath.Location = New System.Drawing.Point(18, 77)
        Me.txtReportPath.Name = "txtReportPath"
        Me.txtReportPath.ReadOnly = True
        Me.txtReportPath.Size = New System.Drawing.Size(262, 20)
        Me.txtReportPath.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Cesta k adresáři se sestavami"
        '
        'btnExport2HTML
        '
        Me.btnExport2HTML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnExport2HTML.Image = CType(resources.GetObject("btnExport2HTML.Image"), System.Drawing.Image)
        Me.btnExport2HTML.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExport2HTML.Location = New System.Drawing.Point(173, 372)
        Me.btnExport2HTML.Name = "btnExport2HTML"
        Me.btnExport2HTML.Size = New System.Drawing.Size(125, 23)
        Me.btnExport2HTML.TabIndex = 10
        Me.btnExport2HTML.Text = "Export do HTML"
        Me.btnExport2HTML.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExport2HTML.UseVisualStyleBackColor = True
        '
        'lblAbout
        '
        Me.lblAbout.AutoSize = True
        Me.lblAbout.Location = New System.Drawing.Point(265, 6)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(54, 13)
        Me.lblAbout.TabIndex = 11
        Me.lblAbout.TabStop = True
        Me.lblAbout.Text = "O aplikaci"
        '
        'chkMultipleReport
        '
        Me.chkMultipleReport.AutoSize = True
        Me.chkMultipleReport.Location = New System.Drawing.Point(7, 248)
        Me.chkMultipleReport.Name = "chkMultipleReport"
        Me.chkMultipleReport.Size = New System.Drawing.Size(221, 17)
        Me.chkMultipleReport.TabIndex = 34
        Me.chkMultipleReport.Text = "Povolit hromadný export do HTML sestav"
        Me.chkMultipleReport.UseVisualStyleBackColor = True
        '
        'FMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(327, 399)
        Me.Controls.Add(Me.lblAbout)
        Me.Controls.Add(Me.btnExport2HTML)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FMain"
        Me.Text = "SolsaVex"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.txtTotalDiveTimeAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiveNumAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lstDives As System.Windows.Forms.ListBox
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents cboUsers As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDiveStart As System.Windows.Forms.TextBox
    Friend WithEvents txtDiveEnd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLokalita As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtHTMLTemplates As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtReportPath As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnDBPathBrw As System.Windows.Forms.Button
    Friend WithEvents txtDBPath As System.Windows.Forms.TextBox
    Friend WithEvents lblSelectDive As System.Windows.Forms.Label
    Friend WithEvents cboHTMLTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboReport As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnExport2HTML As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDBpwd As System.Windows.Forms.TextBox
    Friend WithEvents btnReportPathBrw As System.Windows.Forms.Button
    Friend WithEvents btnHTMLTemplatePathBrw As System.Windows.Forms.Button
    Friend WithEvents txtDiveNumAdd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTotalDiveTimeAdd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblAbout As System.Windows.Forms.LinkLabel
    Friend WithEvents chkLoadDivesAutomat As System.Windows.Forms.CheckBox
    Friend WithEvents chkOpenHTMLinIE As System.Windows.Forms.CheckBox
    Friend WithEvents chkMultipleReport As System.Windows.Forms.CheckBox
End Class
