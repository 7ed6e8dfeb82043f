<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SteuerrechnerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbgeltungssteuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErbschaftsteuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirmenwagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GewerbesteuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrunderwerbsteuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KfZSteuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KörperschaftsteuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LohnsteuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchenkungssteuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteuerklassenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UmsatzsteuerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteuerinfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteuertermineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteuerlexikonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechnungswesenlexikonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExistenzgründerHandbuchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteuertippsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteuerorgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteuernachrichtenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.label_dm = New System.Windows.Forms.Label()
        Me.label_dm1 = New System.Windows.Forms.Label()
        Me.label_dm2 = New System.Windows.Forms.Label()
        Me.e_jahr = New System.Windows.Forms.ComboBox()
        Me.e_wert = New System.Windows.Forms.CheckBox()
        Me.e_zve = New System.Windows.Forms.TextBox()
        Me.e_prog_zve = New System.Windows.Forms.TextBox()
        Me.e_aoE = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.e_zkf = New System.Windows.Forms.ComboBox()
        Me.e_kiwahl = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.e_kist = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox_c6 = New System.Windows.Forms.TextBox()
        Me.TextBox_c7 = New System.Windows.Forms.TextBox()
        Me.TextBox_e6 = New System.Windows.Forms.TextBox()
        Me.TextBox_e7 = New System.Windows.Forms.TextBox()
        Me.TextBox_k6 = New System.Windows.Forms.TextBox()
        Me.TextBox_k7 = New System.Windows.Forms.TextBox()
        Me.TextBox_gst = New System.Windows.Forms.TextBox()
        Me.TextBox_spst = New System.Windows.Forms.TextBox()
        Me.TextBox_gnet = New System.Windows.Forms.TextBox()
        Me.TextBox_spnet = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SteuerrechnerToolStripMenuItem, Me.SteuerinfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(600, 24)
        '
        'SteuerrechnerToolStripMenuItem
        '
        Me.SteuerrechnerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbgeltungssteuerToolStripMenuItem, Me.ErbschaftsteuerToolStripMenuItem, Me.FirmenwagenToolStripMenuItem, Me.GewerbesteuerToolStripMenuItem, Me.GrunderwerbsteuerToolStripMenuItem, Me.KfZSteuerToolStripMenuItem, Me.KörperschaftsteuerToolStripMenuItem, Me.LohnsteuerToolStripMenuItem, Me.SchenkungssteuerToolStripMenuItem, Me.SteuerklassenToolStripMenuItem, Me.UmsatzsteuerToolStripMenuItem})
        Me.SteuerrechnerToolStripMenuItem.Name = "SteuerrechnerToolStripMenuItem"
        Me.SteuerrechnerToolStripMenuItem.Text = "Steuerrechner"
        '
        'AbgeltungssteuerToolStripMenuItem
        '
        Me.AbgeltungssteuerToolStripMenuItem.Name = "AbgeltungssteuerToolStripMenuItem"
        Me.AbgeltungssteuerToolStripMenuItem.Text = "Abgeltungssteuer"
        '
        'ErbschaftsteuerToolStripMenuItem
        '
        Me.ErbschaftsteuerToolStripMenuItem.Name = "ErbschaftsteuerToolStripMenuItem"
        Me.ErbschaftsteuerToolStripMenuItem.Text = "Erbschaftsteuer"
        '
        'FirmenwagenToolStripMenuItem
        '
        Me.FirmenwagenToolStripMenuItem.Name = "FirmenwagenToolStripMenuItem"
        Me.FirmenwagenToolStripMenuItem.Text = "Firmenwagen"
        '
        'GewerbesteuerToolStripMenuItem
        '
        Me.GewerbesteuerToolStripMenuItem.Name = "GewerbesteuerToolStripMenuItem"
        Me.GewerbesteuerToolStripMenuItem.Text = "Gewerbesteuer"
        '
        'GrunderwerbsteuerToolStripMenuItem
        '
        Me.GrunderwerbsteuerToolStripMenuItem.Name = "GrunderwerbsteuerToolStripMenuItem"
        Me.GrunderwerbsteuerToolStripMenuItem.Text = "Grunderwerbsteuer"
        '
        'KfZSteuerToolStripMenuItem
        '
        Me.KfZSteuerToolStripMenuItem.Name = "KfZSteuerToolStripMenuItem"
        Me.KfZSteuerToolStripMenuItem.Text = "KfZ-Steuer"
        '
        'KörperschaftsteuerToolStripMenuItem
        '
        Me.KörperschaftsteuerToolStripMenuItem.Name = "KörperschaftsteuerToolStripMenuItem"
        Me.KörperschaftsteuerToolStripMenuItem.Text = "Körperschaftsteuer"
        '
        'LohnsteuerToolStripMenuItem
        '
        Me.LohnsteuerToolStripMenuItem.Name = "LohnsteuerToolStripMenuItem"
        Me.LohnsteuerToolStripMenuItem.Text = "Lohnsteuer"
        '
        'SchenkungssteuerToolStripMenuItem
        '
        Me.SchenkungssteuerToolStripMenuItem.Name = "SchenkungssteuerToolStripMenuItem"
        Me.SchenkungssteuerToolStripMenuItem.Text = "Schenkungssteuer"
        '
        'SteuerklassenToolStripMenuItem
        '
        Me.SteuerklassenToolStripMenuItem.Name = "SteuerklassenToolStripMenuItem"
        Me.SteuerklassenToolStripMenuItem.Text = "Steuerklassen"
        '
        'UmsatzsteuerToolStripMenuItem
        '
        Me.UmsatzsteuerToolStripMenuItem.Name = "UmsatzsteuerToolStripMenuItem"
        Me.UmsatzsteuerToolStripMenuItem.Text = "Umsatzsteuer"
        '
        'SteuerinfoToolStripMenuItem
        '
        Me.SteuerinfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SteuertermineToolStripMenuItem, Me.SteuerlexikonToolStripMenuItem, Me.RechnungswesenlexikonToolStripMenuItem, Me.ExistenzgründerHandbuchToolStripMenuItem, Me.SteuertippsToolStripMenuItem, Me.SteuerorgToolStripMenuItem, Me.SteuernachrichtenToolStripMenuItem})
        Me.SteuerinfoToolStripMenuItem.Name = "SteuerinfoToolStripMenuItem"
        Me.SteuerinfoToolStripMenuItem.Text = "Steuerinfo"
        '
        'SteuertermineToolStripMenuItem
        '
        Me.SteuertermineToolStripMenuItem.Name = "SteuertermineToolStripMenuItem"
        Me.SteuertermineToolStripMenuItem.Text = "Steuertermine"
        '
        'SteuerlexikonToolStripMenuItem
        '
        Me.SteuerlexikonToolStripMenuItem.Name = "SteuerlexikonToolStripMenuItem"
        Me.SteuerlexikonToolStripMenuItem.Text = "Steuerlexikon"
        '
        'RechnungswesenlexikonToolStripMenuItem
        '
        Me.RechnungswesenlexikonToolStripMenuItem.Name = "RechnungswesenlexikonToolStripMenuItem"
        Me.RechnungswesenlexikonToolStripMenuItem.Text = "Rechnungswesenlexikon"
        '
        'ExistenzgründerHandbuchToolStripMenuItem
        '
        Me.ExistenzgründerHandbuchToolStripMenuItem.Name = "ExistenzgründerHandbuchToolStripMenuItem"
        Me.ExistenzgründerHandbuchToolStripMenuItem.Text = "Existenzgründer-Handbuch"
        '
        'SteuertippsToolStripMenuItem
        '
        Me.SteuertippsToolStripMenuItem.Name = "SteuertippsToolStripMenuItem"
        Me.SteuertippsToolStripMenuItem.Text = "Steuertipps"
        '
        'SteuerorgToolStripMenuItem
        '
        Me.SteuerorgToolStripMenuItem.Name = "SteuerorgToolStripMenuItem"
        Me.SteuerorgToolStripMenuItem.Text = "Steuer.org"
        '
        'SteuernachrichtenToolStripMenuItem
        '
        Me.SteuernachrichtenToolStripMenuItem.Name = "SteuernachrichtenToolStripMenuItem"
        Me.SteuernachrichtenToolStripMenuItem.Text = "Steuernachrichten"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Einkommensteuer-Rechner"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Veranlagungsjahr:"
        '
        'e_jahr
        '
        Me.e_jahr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.e_jahr.FormattingEnabled = True
        Me.e_jahr.Items.AddRange(New Object() {"1999", "2000", "2001", "2002", "2003", "2004", "2005/2006", "2007", "2008", "2009", "2010/2011/2012", "2013"})
        Me.e_jahr.Location = New System.Drawing.Point(250, 70)
        Me.e_jahr.Name = "e_jahr"
        Me.e_jahr.Size = New System.Drawing.Size(140, 21)
        Me.e_jahr.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(395, 73)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Tarif nach § 32a EStG"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Währung der Eingaben:"
        '
        'e_wert
        '
        Me.e_wert.AutoSize = True
        Me.e_wert.Location = New System.Drawing.Point(250, 100)
        Me.e_wert.Name = "e_wert"
        Me.e_wert.TabIndex = 1
        Me.e_wert.Text = "Eingaben in Euro (nur 1999 bis 2001)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "zu versteuerndes Einkommen:"
        '
        'e_zve
        '
        Me.e_zve.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.e_zve.Location = New System.Drawing.Point(250, 130)
        Me.e_zve.Name = "e_zve"
        Me.e_zve.Size = New System.Drawing.Size(140, 20)
        Me.e_zve.TabIndex = 2
        '
        'label_dm
        '
        Me.label_dm.AutoSize = True
        Me.label_dm.Location = New System.Drawing.Point(395, 133)
        Me.label_dm.Name = "label_dm"
        Me.label_dm.Text = " EURO"
        '
        'Button1
        '
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(445, 128)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "§ 32a"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 163)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Progressionsvorbehalt (z. B. Elterngeld):"
        '
        'e_prog_zve
        '
        Me.e_prog_zve.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.e_prog_zve.Location = New System.Drawing.Point(250, 160)
        Me.e_prog_zve.Name = "e_prog_zve"
        Me.e_prog_zve.Size = New System.Drawing.Size(140, 20)
        Me.e_prog_zve.TabIndex = 4
        '
        'label_dm1
        '
        Me.label_dm1.AutoSize = True
        Me.label_dm1.Location = New System.Drawing.Point(395, 163)
        Me.label_dm1.Name = "label_dm1"
        Me.label_dm1.Text = " EURO"
        '
        'Button5
        '
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Location = New System.Drawing.Point(445, 158)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(70, 23)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "§ 32b"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "außerordentliche Einkünfte:"
        '
        'e_aoE
        '
        Me.e_aoE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.e_aoE.Location = New System.Drawing.Point(250, 190)
        Me.e_aoE.Name = "e_aoE"
        Me.e_aoE.Size = New System.Drawing.Size(140, 20)
        Me.e_aoE.TabIndex = 6
        '
        'label_dm2
        '
        Me.label_dm2.AutoSize = True
        Me.label_dm2.Location = New System.Drawing.Point(395, 193)
        Me.label_dm2.Name = "label_dm2"
        Me.label_dm2.Text = " EURO"
        '
        'Button6
        '
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Location = New System.Drawing.Point(445, 188)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(70, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "§ 34"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(250, 215)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(265, 70)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Berechnung nach § 34 EStG"
        Me.GroupBox1.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 9
        Me.RadioButton1.Text = "Fünftelregelung"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 43)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.Text = "56 % ermäßigter Steuersatz (ab 2005)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 298)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Kinderfreibeträge:"
        '
        'e_zkf
        '
        Me.e_zkf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.e_zkf.FormattingEnabled = True
        Me.e_zkf.Items.AddRange(New Object() {"0,0", "0,5", "1,0", "1,5", "2,0", "2,5", "3,0", "3,5", "4,0", "4,5", "5,0", "5,5", "6,0"})
        Me.e_zkf.Location = New System.Drawing.Point(250, 295)
        Me.e_zkf.Name = "e_zkf"
        Me.e_zkf.Size = New System.Drawing.Size(60, 21)
        Me.e_zkf.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(315, 298)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "(je Kind 1,0; halbe Freibeträge 0,5)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Kinderfreibetrag in der Grundtabelle:"
        '
        'e_kiwahl
        '
        Me.e_kiwahl.AutoSize = True
        Me.e_kiwahl.Location = New System.Drawing.Point(250, 325)
        Me.e_kiwahl.Name = "e_kiwahl"
        Me.e_kiwahl.TabIndex = 12
        Me.e_kiwahl.Text = "voller Freibetrag (doppelt)"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(250, 350)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.Text = "Kinder in der Einkommensteuererklärung"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 378)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Kirchensteuer:"
        '
        'e_kist
        '
        Me.e_kist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.e_kist.FormattingEnabled = True
        Me.e_kist.Items.AddRange(New Object() {"keine", "8%", "9%"})
        Me.e_kist.Location = New System.Drawing.Point(250, 375)
        Me.e_kist.Name = "e_kist"
        Me.e_kist.Size = New System.Drawing.Size(60, 21)
        Me.e_kist.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(315, 378)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "(8 % in Bayern und Baden-Württemberg)"
        '
        'Button3
        '
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Location = New System.Drawing.Point(12, 410)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 25)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Berechnen"
        '
        'Button2
        '
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Location = New System.Drawing.Point(130, 410)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 25)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Taschenrechner"
        '
        'Button4
        '
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Location = New System.Drawing.Point(250, 410)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(180, 25)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "Einkommensteuererklärung"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 448)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Ergebnis:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_c6, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_c7, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_e6, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_e7, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_k6, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_k7, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_gst, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_spst, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_gnet, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_spnet, 2, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 468)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(430, 170)
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label18.AutoSize = True
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Grundtabelle"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.AutoSize = True
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Splittingtabelle"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Einkommensteuer"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Solidaritätszuschlag"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label22.AutoSize = True
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Kirchensteuer"
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label23.AutoSize = True
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Summe"
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label24.AutoSize = True
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Netto"
        '
        'TextBox_c6
        '
        Me.TextBox_c6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_c6.ReadOnly = True
        Me.TextBox_c6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_c6.Name = "TextBox_c6"
        Me.TextBox_c6.Size = New System.Drawing.Size(139, 20)
        '
        'TextBox_c7
        '
        Me.TextBox_c7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_c7.ReadOnly = True
        Me.TextBox_c7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_c7.Name = "TextBox_c7"
        Me.TextBox_c7.Size = New System.Drawing.Size(139, 20)
        '
        'TextBox_e6
        '
        Me.TextBox_e6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_e6.ReadOnly = True
        Me.TextBox_e6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_e6.Name = "TextBox_e6"
        Me.TextBox_e6.Size = New System.Drawing.Size(139, 20)
        '
        'TextBox_e7
        '
        Me.TextBox_e7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_e7.ReadOnly = True
        Me.TextBox_e7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_e7.Name = "TextBox_e7"
        Me.TextBox_e7.Size = New System.Drawing.Size(139, 20)
        '
        'TextBox_k6
        '
        Me.TextBox_k6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_k6.ReadOnly = True
        Me.TextBox_k6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_k6.Name = "TextBox_k6"
        Me.TextBox_k6.Size = New System.Drawing.Size(139, 20)
        '
        'TextBox_k7
        '
        Me.TextBox_k7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_k7.ReadOnly = True
        Me.TextBox_k7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_k7.Name = "TextBox_k7"
        Me.TextBox_k7.Size = New System.Drawing.Size(139, 20)
        '
        'TextBox_gst
        '
        Me.TextBox_gst.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_gst.ReadOnly = True
        Me.TextBox_gst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_gst.Name = "TextBox_gst"
        Me.TextBox_gst.Size = New System.Drawing.Size(139, 20)
        '
        'TextBox_spst
        '
        Me.TextBox_spst.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_spst.ReadOnly = True
        Me.TextBox_spst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_spst.Name = "TextBox_spst"
        Me.TextBox_spst.Size = New System.Drawing.Size(139, 20)
        '
        'TextBox_gnet
        '
        Me.TextBox_gnet.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_gnet.ReadOnly = True
        Me.TextBox_gnet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_gnet.Name = "TextBox_gnet"
        Me.TextBox_gnet.Size = New System.Drawing.Size(139, 20)
        '
        'TextBox_spnet
        '
        Me.TextBox_spnet.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_spnet.ReadOnly = True
        Me.TextBox_spnet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_spnet.Name = "TextBox_spnet"
        Me.TextBox_spnet.Size = New System.Drawing.Size(139, 20)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Location = New System.Drawing.Point(460, 448)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(125, 190)
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(113, 86)
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(5, 97)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(113, 86)
        Me.PictureBox2.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 650)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Alle Angaben ohne Gewähr."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 675)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.e_jahr)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.e_wert)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.e_zve)
        Me.Controls.Add(Me.label_dm)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.e_prog_zve)
        Me.Controls.Add(Me.label_dm1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.e_aoE)
        Me.Controls.Add(Me.label_dm2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.e_zkf)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.e_kiwahl)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.e_kist)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Einkommensteuer-Rechner"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents e_jahr As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents e_zkf As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents label_dm2 As System.Windows.Forms.Label
    Friend WithEvents e_aoE As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents label_dm1 As System.Windows.Forms.Label
    Friend WithEvents e_prog_zve As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents label_dm As System.Windows.Forms.Label
    Friend WithEvents e_zve As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents e_kist As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents e_kiwahl As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents e_wert As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox_c6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_c7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_e6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_e7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_k6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_k7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_gst As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_spst As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_gnet As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_spnet As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SteuerrechnerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbgeltungssteuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErbschaftsteuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirmenwagenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GewerbesteuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrunderwerbsteuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KfZSteuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KörperschaftsteuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LohnsteuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchenkungssteuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
