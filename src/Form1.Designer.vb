<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZeitSynchronisierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenModemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadEinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreiberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.energielogger = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BaudrateLabel = New System.Windows.Forms.Label()
        Me.Filter2Label = New System.Windows.Forms.Label()
        Me.Filter1Label = New System.Windows.Forms.Label()
        Me.BcRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.Obis2RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.BaudTextBox = New System.Windows.Forms.TextBox()
        Me.SwTextBox = New System.Windows.Forms.TextBox()
        Me.Filter2 = New System.Windows.Forms.TextBox()
        Me.Filter1 = New System.Windows.Forms.TextBox()
        Me.BaudNameLabel = New System.Windows.Forms.Label()
        Me.SwLabel = New System.Windows.Forms.Label()
        Me.Filter2NameLabel = New System.Windows.Forms.Label()
        Me.Filter1NameLabel = New System.Windows.Forms.Label()
        Me.Obis1RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.zahlerdata = New System.Windows.Forms.RichTextBox()
        Me.zaehlertyp = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.empfangen = New System.Windows.Forms.ProgressBar()
        Me.Value2TextBox = New System.Windows.Forms.TextBox()
        Me.Value1TextBox = New System.Windows.Forms.TextBox()
        Me.zaehler = New System.Windows.Forms.TextBox()
        Me.status = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Daten = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.bar_temperatur = New System.Windows.Forms.ProgressBar()
        Me.bar_feuchtigkeit = New System.Windows.Forms.ProgressBar()
        Me.bar_lautstaerke = New System.Windows.Forms.ProgressBar()
        Me.bar_helligkeit = New System.Windows.Forms.ProgressBar()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.bewegung = New System.Windows.Forms.TextBox()
        Me.temperatur = New System.Windows.Forms.TextBox()
        Me.feuchtigkeit = New System.Windows.Forms.TextBox()
        Me.lautstaerke = New System.Windows.Forms.TextBox()
        Me.helligkeit = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Sensor5Bar = New System.Windows.Forms.ProgressBar()
        Me.Sensor4Bar = New System.Windows.Forms.ProgressBar()
        Me.Sensor3Bar = New System.Windows.Forms.ProgressBar()
        Me.Sensor2Bar = New System.Windows.Forms.ProgressBar()
        Me.Sensor1Bar = New System.Windows.Forms.ProgressBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sensor5 = New System.Windows.Forms.TextBox()
        Me.sensor4 = New System.Windows.Forms.TextBox()
        Me.sensor3 = New System.Windows.Forms.TextBox()
        Me.sensor2 = New System.Windows.Forms.TextBox()
        Me.sensor1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.impuls = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ProgressBar7 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar9 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar10 = New System.Windows.Forms.ProgressBar()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.read = New System.Windows.Forms.RichTextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.kommunikation_feld = New System.Windows.Forms.RichTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.verbinden = New System.Windows.Forms.Button()
        Me.serialbox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.bezeichnung_text = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.log_interval = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.progress = New System.Windows.Forms.Label()
        Me.datum_progress = New System.Windows.Forms.Label()
        Me.auslesen = New System.Windows.Forms.Button()
        Me.zeit = New System.Windows.Forms.Label()
        Me.loeschen = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.interval_box = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.speichern = New System.Windows.Forms.Button()
        Me.mySerialport = New System.IO.Ports.SerialPort(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.energielogger.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(942, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(57, 24)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZeitSynchronisierenToolStripMenuItem, Me.DatenModemToolStripMenuItem, Me.UploadEinstellungenToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(60, 24)
        Me.ExtrasToolStripMenuItem.Text = "Extras"
        '
        'ZeitSynchronisierenToolStripMenuItem
        '
        Me.ZeitSynchronisierenToolStripMenuItem.Name = "ZeitSynchronisierenToolStripMenuItem"
        Me.ZeitSynchronisierenToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.ZeitSynchronisierenToolStripMenuItem.Text = "Zeit synchronisieren"
        '
        'DatenModemToolStripMenuItem
        '
        Me.DatenModemToolStripMenuItem.Name = "DatenModemToolStripMenuItem"
        Me.DatenModemToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.DatenModemToolStripMenuItem.Text = "Daten modem"
        '
        'UploadEinstellungenToolStripMenuItem
        '
        Me.UploadEinstellungenToolStripMenuItem.Name = "UploadEinstellungenToolStripMenuItem"
        Me.UploadEinstellungenToolStripMenuItem.Size = New System.Drawing.Size(219, 24)
        Me.UploadEinstellungenToolStripMenuItem.Text = "Upload Einstellungen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TreiberToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'TreiberToolStripMenuItem
        '
        Me.TreiberToolStripMenuItem.Name = "TreiberToolStripMenuItem"
        Me.TreiberToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.TreiberToolStripMenuItem.Text = "Treiber"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'energielogger
        '
        Me.energielogger.Controls.Add(Me.TabPage1)
        Me.energielogger.Controls.Add(Me.TabPage2)
        Me.energielogger.Controls.Add(Me.TabPage3)
        Me.energielogger.Controls.Add(Me.TabPage4)
        Me.energielogger.Controls.Add(Me.TabPage5)
        Me.energielogger.Controls.Add(Me.TabPage6)
        Me.energielogger.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.energielogger.Location = New System.Drawing.Point(0, 228)
        Me.energielogger.Name = "energielogger"
        Me.energielogger.SelectedIndex = 0
        Me.energielogger.Size = New System.Drawing.Size(942, 346)
        Me.energielogger.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.BaudrateLabel)
        Me.TabPage1.Controls.Add(Me.Filter2Label)
        Me.TabPage1.Controls.Add(Me.Filter1Label)
        Me.TabPage1.Controls.Add(Me.BcRichTextBox)
        Me.TabPage1.Controls.Add(Me.Obis2RichTextBox)
        Me.TabPage1.Controls.Add(Me.BaudTextBox)
        Me.TabPage1.Controls.Add(Me.SwTextBox)
        Me.TabPage1.Controls.Add(Me.Filter2)
        Me.TabPage1.Controls.Add(Me.Filter1)
        Me.TabPage1.Controls.Add(Me.BaudNameLabel)
        Me.TabPage1.Controls.Add(Me.SwLabel)
        Me.TabPage1.Controls.Add(Me.Filter2NameLabel)
        Me.TabPage1.Controls.Add(Me.Filter1NameLabel)
        Me.TabPage1.Controls.Add(Me.Obis1RichTextBox)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.zahlerdata)
        Me.TabPage1.Controls.Add(Me.zaehlertyp)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.empfangen)
        Me.TabPage1.Controls.Add(Me.Value2TextBox)
        Me.TabPage1.Controls.Add(Me.Value1TextBox)
        Me.TabPage1.Controls.Add(Me.zaehler)
        Me.TabPage1.Controls.Add(Me.status)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Daten)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 38)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(934, 304)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Elektrozähler"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BaudrateLabel
        '
        Me.BaudrateLabel.AutoSize = True
        Me.BaudrateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaudrateLabel.Location = New System.Drawing.Point(663, 127)
        Me.BaudrateLabel.Name = "BaudrateLabel"
        Me.BaudrateLabel.Size = New System.Drawing.Size(110, 29)
        Me.BaudrateLabel.TabIndex = 62
        Me.BaudrateLabel.Text = "Baudrate"
        Me.BaudrateLabel.Visible = False
        '
        'Filter2Label
        '
        Me.Filter2Label.AutoSize = True
        Me.Filter2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filter2Label.Location = New System.Drawing.Point(663, 88)
        Me.Filter2Label.Name = "Filter2Label"
        Me.Filter2Label.Size = New System.Drawing.Size(87, 29)
        Me.Filter2Label.TabIndex = 61
        Me.Filter2Label.Text = "2.Filter"
        Me.Filter2Label.Visible = False
        '
        'Filter1Label
        '
        Me.Filter1Label.AutoSize = True
        Me.Filter1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filter1Label.Location = New System.Drawing.Point(663, 56)
        Me.Filter1Label.Name = "Filter1Label"
        Me.Filter1Label.Size = New System.Drawing.Size(87, 29)
        Me.Filter1Label.TabIndex = 60
        Me.Filter1Label.Text = "1.Filter"
        Me.Filter1Label.Visible = False
        '
        'BcRichTextBox
        '
        Me.BcRichTextBox.Location = New System.Drawing.Point(800, 127)
        Me.BcRichTextBox.Name = "BcRichTextBox"
        Me.BcRichTextBox.Size = New System.Drawing.Size(58, 29)
        Me.BcRichTextBox.TabIndex = 59
        Me.BcRichTextBox.Text = ""
        Me.BcRichTextBox.Visible = False
        '
        'Obis2RichTextBox
        '
        Me.Obis2RichTextBox.Location = New System.Drawing.Point(759, 91)
        Me.Obis2RichTextBox.Name = "Obis2RichTextBox"
        Me.Obis2RichTextBox.Size = New System.Drawing.Size(100, 29)
        Me.Obis2RichTextBox.TabIndex = 58
        Me.Obis2RichTextBox.Text = ""
        Me.Obis2RichTextBox.Visible = False
        '
        'BaudTextBox
        '
        Me.BaudTextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.BaudTextBox.Enabled = False
        Me.BaudTextBox.Location = New System.Drawing.Point(800, 260)
        Me.BaudTextBox.Name = "BaudTextBox"
        Me.BaudTextBox.Size = New System.Drawing.Size(59, 26)
        Me.BaudTextBox.TabIndex = 57
        Me.BaudTextBox.Visible = False
        '
        'SwTextBox
        '
        Me.SwTextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.SwTextBox.Enabled = False
        Me.SwTextBox.Location = New System.Drawing.Point(800, 226)
        Me.SwTextBox.Name = "SwTextBox"
        Me.SwTextBox.Size = New System.Drawing.Size(59, 26)
        Me.SwTextBox.TabIndex = 56
        Me.SwTextBox.Visible = False
        '
        'Filter2
        '
        Me.Filter2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Filter2.Enabled = False
        Me.Filter2.Location = New System.Drawing.Point(759, 194)
        Me.Filter2.Name = "Filter2"
        Me.Filter2.Size = New System.Drawing.Size(100, 26)
        Me.Filter2.TabIndex = 55
        Me.Filter2.Visible = False
        '
        'Filter1
        '
        Me.Filter1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Filter1.Enabled = False
        Me.Filter1.Location = New System.Drawing.Point(759, 162)
        Me.Filter1.Name = "Filter1"
        Me.Filter1.Size = New System.Drawing.Size(100, 26)
        Me.Filter1.TabIndex = 54
        Me.Filter1.Visible = False
        '
        'BaudNameLabel
        '
        Me.BaudNameLabel.AutoSize = True
        Me.BaudNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaudNameLabel.Location = New System.Drawing.Point(663, 256)
        Me.BaudNameLabel.Name = "BaudNameLabel"
        Me.BaudNameLabel.Size = New System.Drawing.Size(110, 29)
        Me.BaudNameLabel.TabIndex = 53
        Me.BaudNameLabel.Text = "Baudrate"
        Me.BaudNameLabel.Visible = False
        '
        'SwLabel
        '
        Me.SwLabel.AutoSize = True
        Me.SwLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel.Location = New System.Drawing.Point(663, 223)
        Me.SwLabel.Name = "SwLabel"
        Me.SwLabel.Size = New System.Drawing.Size(51, 29)
        Me.SwLabel.TabIndex = 52
        Me.SwLabel.Text = "SW"
        Me.SwLabel.Visible = False
        '
        'Filter2NameLabel
        '
        Me.Filter2NameLabel.AutoSize = True
        Me.Filter2NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filter2NameLabel.Location = New System.Drawing.Point(663, 191)
        Me.Filter2NameLabel.Name = "Filter2NameLabel"
        Me.Filter2NameLabel.Size = New System.Drawing.Size(87, 29)
        Me.Filter2NameLabel.TabIndex = 51
        Me.Filter2NameLabel.Text = "2.Filter"
        Me.Filter2NameLabel.Visible = False
        '
        'Filter1NameLabel
        '
        Me.Filter1NameLabel.AutoSize = True
        Me.Filter1NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filter1NameLabel.Location = New System.Drawing.Point(663, 159)
        Me.Filter1NameLabel.Name = "Filter1NameLabel"
        Me.Filter1NameLabel.Size = New System.Drawing.Size(87, 29)
        Me.Filter1NameLabel.TabIndex = 50
        Me.Filter1NameLabel.Text = "1.Filter"
        Me.Filter1NameLabel.Visible = False
        '
        'Obis1RichTextBox
        '
        Me.Obis1RichTextBox.Location = New System.Drawing.Point(759, 56)
        Me.Obis1RichTextBox.Name = "Obis1RichTextBox"
        Me.Obis1RichTextBox.Size = New System.Drawing.Size(100, 29)
        Me.Obis1RichTextBox.TabIndex = 48
        Me.Obis1RichTextBox.Text = ""
        Me.Obis1RichTextBox.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(762, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 39)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "Erweitert"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(517, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 40)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "Export"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(357, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(141, 29)
        Me.Label28.TabIndex = 45
        Me.Label28.Text = "Zählerdaten"
        '
        'zahlerdata
        '
        Me.zahlerdata.Location = New System.Drawing.Point(362, 52)
        Me.zahlerdata.Name = "zahlerdata"
        Me.zahlerdata.Size = New System.Drawing.Size(274, 233)
        Me.zahlerdata.TabIndex = 44
        Me.zahlerdata.Text = ""
        '
        'zaehlertyp
        '
        Me.zaehlertyp.Enabled = False
        Me.zaehlertyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zaehlertyp.FormattingEnabled = True
        Me.zaehlertyp.Items.AddRange(New Object() {"1 Elster, Landys+Gyr, usw.", "2 ABB, Siemens usw.", "3 Landys+Gyr E650"})
        Me.zaehlertyp.Location = New System.Drawing.Point(140, 21)
        Me.zaehlertyp.Name = "zaehlertyp"
        Me.zaehlertyp.Size = New System.Drawing.Size(187, 28)
        Me.zaehlertyp.TabIndex = 43
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(22, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(112, 29)
        Me.Label27.TabIndex = 42
        Me.Label27.Text = "Zählertyp"
        '
        'empfangen
        '
        Me.empfangen.Location = New System.Drawing.Point(171, 123)
        Me.empfangen.Maximum = 110
        Me.empfangen.Name = "empfangen"
        Me.empfangen.Size = New System.Drawing.Size(100, 23)
        Me.empfangen.Step = 1
        Me.empfangen.TabIndex = 41
        '
        'Value2TextBox
        '
        Me.Value2TextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Value2TextBox.Enabled = False
        Me.Value2TextBox.Location = New System.Drawing.Point(171, 259)
        Me.Value2TextBox.Name = "Value2TextBox"
        Me.Value2TextBox.Size = New System.Drawing.Size(100, 26)
        Me.Value2TextBox.TabIndex = 35
        '
        'Value1TextBox
        '
        Me.Value1TextBox.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Value1TextBox.Enabled = False
        Me.Value1TextBox.Location = New System.Drawing.Point(171, 215)
        Me.Value1TextBox.Name = "Value1TextBox"
        Me.Value1TextBox.Size = New System.Drawing.Size(100, 26)
        Me.Value1TextBox.TabIndex = 34
        '
        'zaehler
        '
        Me.zaehler.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.zaehler.Enabled = False
        Me.zaehler.Location = New System.Drawing.Point(171, 168)
        Me.zaehler.Name = "zaehler"
        Me.zaehler.Size = New System.Drawing.Size(100, 26)
        Me.zaehler.TabIndex = 33
        '
        'status
        '
        Me.status.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.status.Enabled = False
        Me.status.Location = New System.Drawing.Point(171, 74)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(100, 26)
        Me.status.TabIndex = 31
        Me.status.Text = "offline"
        Me.status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(22, 256)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 29)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "2.Wert"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(22, 211)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(82, 29)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "1.Wert"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(22, 164)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 29)
        Me.Label34.TabIndex = 28
        Me.Label34.Text = "Zähler"
        '
        'Daten
        '
        Me.Daten.AutoSize = True
        Me.Daten.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Daten.Location = New System.Drawing.Point(22, 117)
        Me.Daten.Name = "Daten"
        Me.Daten.Size = New System.Drawing.Size(76, 29)
        Me.Daten.TabIndex = 27
        Me.Daten.Text = "Daten"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(22, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(79, 29)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "Status"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.bar_temperatur)
        Me.TabPage2.Controls.Add(Me.bar_feuchtigkeit)
        Me.TabPage2.Controls.Add(Me.bar_lautstaerke)
        Me.TabPage2.Controls.Add(Me.bar_helligkeit)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.bewegung)
        Me.TabPage2.Controls.Add(Me.temperatur)
        Me.TabPage2.Controls.Add(Me.feuchtigkeit)
        Me.TabPage2.Controls.Add(Me.lautstaerke)
        Me.TabPage2.Controls.Add(Me.helligkeit)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 38)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(934, 304)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Umwelt"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'bar_temperatur
        '
        Me.bar_temperatur.Location = New System.Drawing.Point(406, 169)
        Me.bar_temperatur.Maximum = 1600
        Me.bar_temperatur.Name = "bar_temperatur"
        Me.bar_temperatur.Size = New System.Drawing.Size(347, 23)
        Me.bar_temperatur.TabIndex = 49
        '
        'bar_feuchtigkeit
        '
        Me.bar_feuchtigkeit.Location = New System.Drawing.Point(406, 122)
        Me.bar_feuchtigkeit.Maximum = 1001
        Me.bar_feuchtigkeit.Name = "bar_feuchtigkeit"
        Me.bar_feuchtigkeit.Size = New System.Drawing.Size(347, 23)
        Me.bar_feuchtigkeit.TabIndex = 48
        '
        'bar_lautstaerke
        '
        Me.bar_lautstaerke.Location = New System.Drawing.Point(406, 74)
        Me.bar_lautstaerke.Maximum = 1200
        Me.bar_lautstaerke.Name = "bar_lautstaerke"
        Me.bar_lautstaerke.Size = New System.Drawing.Size(347, 23)
        Me.bar_lautstaerke.TabIndex = 47
        '
        'bar_helligkeit
        '
        Me.bar_helligkeit.Location = New System.Drawing.Point(406, 25)
        Me.bar_helligkeit.Maximum = 1200
        Me.bar_helligkeit.Name = "bar_helligkeit"
        Me.bar_helligkeit.Size = New System.Drawing.Size(347, 23)
        Me.bar_helligkeit.TabIndex = 46
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(291, 162)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 29)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "°C"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(291, 115)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 29)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "%"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(291, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 29)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "lux"
        '
        'bewegung
        '
        Me.bewegung.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.bewegung.Location = New System.Drawing.Point(185, 210)
        Me.bewegung.Name = "bewegung"
        Me.bewegung.Size = New System.Drawing.Size(100, 26)
        Me.bewegung.TabIndex = 40
        '
        'temperatur
        '
        Me.temperatur.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.temperatur.Location = New System.Drawing.Point(185, 166)
        Me.temperatur.Name = "temperatur"
        Me.temperatur.Size = New System.Drawing.Size(100, 26)
        Me.temperatur.TabIndex = 39
        '
        'feuchtigkeit
        '
        Me.feuchtigkeit.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.feuchtigkeit.Location = New System.Drawing.Point(185, 119)
        Me.feuchtigkeit.Name = "feuchtigkeit"
        Me.feuchtigkeit.Size = New System.Drawing.Size(100, 26)
        Me.feuchtigkeit.TabIndex = 38
        '
        'lautstaerke
        '
        Me.lautstaerke.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lautstaerke.Location = New System.Drawing.Point(185, 72)
        Me.lautstaerke.Name = "lautstaerke"
        Me.lautstaerke.Size = New System.Drawing.Size(100, 26)
        Me.lautstaerke.TabIndex = 37
        '
        'helligkeit
        '
        Me.helligkeit.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.helligkeit.Location = New System.Drawing.Point(185, 25)
        Me.helligkeit.Name = "helligkeit"
        Me.helligkeit.Size = New System.Drawing.Size(100, 26)
        Me.helligkeit.TabIndex = 36
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(36, 207)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(129, 29)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Bewegung"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(36, 162)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(139, 29)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "Temperatur"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(36, 115)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(144, 29)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "Feuchtigkeit"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(36, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(123, 29)
        Me.Label25.TabIndex = 32
        Me.Label25.Text = "Lautstärke"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(36, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(114, 29)
        Me.Label26.TabIndex = 31
        Me.Label26.Text = "Helligkeit"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Sensor5Bar)
        Me.TabPage3.Controls.Add(Me.Sensor4Bar)
        Me.TabPage3.Controls.Add(Me.Sensor3Bar)
        Me.TabPage3.Controls.Add(Me.Sensor2Bar)
        Me.TabPage3.Controls.Add(Me.Sensor1Bar)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.sensor5)
        Me.TabPage3.Controls.Add(Me.sensor4)
        Me.TabPage3.Controls.Add(Me.sensor3)
        Me.TabPage3.Controls.Add(Me.sensor2)
        Me.TabPage3.Controls.Add(Me.sensor1)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 38)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(934, 304)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Temperatur"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Sensor5Bar
        '
        Me.Sensor5Bar.Location = New System.Drawing.Point(404, 211)
        Me.Sensor5Bar.Maximum = 16000
        Me.Sensor5Bar.Name = "Sensor5Bar"
        Me.Sensor5Bar.Size = New System.Drawing.Size(347, 23)
        Me.Sensor5Bar.TabIndex = 30
        '
        'Sensor4Bar
        '
        Me.Sensor4Bar.Location = New System.Drawing.Point(404, 170)
        Me.Sensor4Bar.Maximum = 16000
        Me.Sensor4Bar.Name = "Sensor4Bar"
        Me.Sensor4Bar.Size = New System.Drawing.Size(347, 23)
        Me.Sensor4Bar.TabIndex = 29
        '
        'Sensor3Bar
        '
        Me.Sensor3Bar.Location = New System.Drawing.Point(404, 123)
        Me.Sensor3Bar.Maximum = 16000
        Me.Sensor3Bar.Name = "Sensor3Bar"
        Me.Sensor3Bar.Size = New System.Drawing.Size(347, 23)
        Me.Sensor3Bar.TabIndex = 28
        '
        'Sensor2Bar
        '
        Me.Sensor2Bar.Location = New System.Drawing.Point(404, 75)
        Me.Sensor2Bar.Maximum = 16000
        Me.Sensor2Bar.Name = "Sensor2Bar"
        Me.Sensor2Bar.Size = New System.Drawing.Size(347, 23)
        Me.Sensor2Bar.TabIndex = 27
        '
        'Sensor1Bar
        '
        Me.Sensor1Bar.Location = New System.Drawing.Point(404, 26)
        Me.Sensor1Bar.Maximum = 16000
        Me.Sensor1Bar.Name = "Sensor1Bar"
        Me.Sensor1Bar.Size = New System.Drawing.Size(347, 23)
        Me.Sensor1Bar.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(289, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 29)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "°C"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(289, 163)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 29)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "°C"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(289, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 29)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "°C"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(289, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 29)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "°C"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(289, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 29)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "°C"
        '
        'sensor5
        '
        Me.sensor5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.sensor5.Location = New System.Drawing.Point(183, 211)
        Me.sensor5.Name = "sensor5"
        Me.sensor5.Size = New System.Drawing.Size(100, 26)
        Me.sensor5.TabIndex = 20
        '
        'sensor4
        '
        Me.sensor4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.sensor4.Location = New System.Drawing.Point(183, 167)
        Me.sensor4.Name = "sensor4"
        Me.sensor4.Size = New System.Drawing.Size(100, 26)
        Me.sensor4.TabIndex = 19
        '
        'sensor3
        '
        Me.sensor3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.sensor3.Location = New System.Drawing.Point(183, 120)
        Me.sensor3.Name = "sensor3"
        Me.sensor3.Size = New System.Drawing.Size(100, 26)
        Me.sensor3.TabIndex = 18
        '
        'sensor2
        '
        Me.sensor2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.sensor2.Location = New System.Drawing.Point(183, 73)
        Me.sensor2.Name = "sensor2"
        Me.sensor2.Size = New System.Drawing.Size(100, 26)
        Me.sensor2.TabIndex = 17
        '
        'sensor1
        '
        Me.sensor1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.sensor1.Location = New System.Drawing.Point(183, 26)
        Me.sensor1.Name = "sensor1"
        Me.sensor1.Size = New System.Drawing.Size(100, 26)
        Me.sensor1.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(34, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(109, 29)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Sensor 5"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(34, 163)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 29)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Sensor 4"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(34, 116)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(109, 29)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Sensor 3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(34, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 29)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Sensor 2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(34, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 29)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Sensor 1"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.impuls)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 38)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(934, 304)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Impuls"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'impuls
        '
        Me.impuls.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.impuls.Location = New System.Drawing.Point(372, 141)
        Me.impuls.Name = "impuls"
        Me.impuls.Size = New System.Drawing.Size(100, 26)
        Me.impuls.TabIndex = 38
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(270, 137)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 29)
        Me.Label29.TabIndex = 37
        Me.Label29.Text = "Impuls"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.Label52)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.ProgressBar7)
        Me.TabPage5.Controls.Add(Me.ProgressBar8)
        Me.TabPage5.Controls.Add(Me.ProgressBar9)
        Me.TabPage5.Controls.Add(Me.ProgressBar10)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.TextBox7)
        Me.TabPage5.Controls.Add(Me.TextBox8)
        Me.TabPage5.Controls.Add(Me.TextBox9)
        Me.TabPage5.Controls.Add(Me.TextBox10)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.ProgressBar1)
        Me.TabPage5.Controls.Add(Me.ProgressBar2)
        Me.TabPage5.Controls.Add(Me.ProgressBar3)
        Me.TabPage5.Controls.Add(Me.ProgressBar4)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.TextBox1)
        Me.TabPage5.Controls.Add(Me.TextBox2)
        Me.TabPage5.Controls.Add(Me.TextBox3)
        Me.TabPage5.Controls.Add(Me.TextBox4)
        Me.TabPage5.Controls.Add(Me.TextBox5)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Location = New System.Drawing.Point(4, 38)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(934, 304)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "Wetterstation"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(865, 83)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(41, 23)
        Me.Button3.TabIndex = 88
        Me.Button3.Text = "Set"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(749, 77)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 29)
        Me.Label52.TabIndex = 87
        Me.Label52.Text = "cm"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(289, 214)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(70, 29)
        Me.Label51.TabIndex = 86
        Me.Label51.Text = "mBar"
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Location = New System.Drawing.Point(810, 176)
        Me.ProgressBar7.Maximum = 1600
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(79, 23)
        Me.ProgressBar7.TabIndex = 84
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Location = New System.Drawing.Point(810, 129)
        Me.ProgressBar8.Maximum = 1001
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(79, 23)
        Me.ProgressBar8.TabIndex = 83
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Location = New System.Drawing.Point(810, 83)
        Me.ProgressBar9.Maximum = 1200
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(49, 23)
        Me.ProgressBar9.TabIndex = 82
        '
        'ProgressBar10
        '
        Me.ProgressBar10.Location = New System.Drawing.Point(810, 32)
        Me.ProgressBar10.Maximum = 1200
        Me.ProgressBar10.Name = "ProgressBar10"
        Me.ProgressBar10.Size = New System.Drawing.Size(79, 23)
        Me.ProgressBar10.TabIndex = 81
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(749, 169)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 29)
        Me.Label43.TabIndex = 80
        Me.Label43.Text = "°C"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(749, 28)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(61, 29)
        Me.Label45.TabIndex = 78
        Me.Label45.Text = "ppm"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox7.Location = New System.Drawing.Point(643, 173)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 35)
        Me.TextBox7.TabIndex = 76
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox8.Location = New System.Drawing.Point(643, 126)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 35)
        Me.TextBox8.TabIndex = 75
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox9.Location = New System.Drawing.Point(643, 77)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 35)
        Me.TextBox9.TabIndex = 74
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox10.Location = New System.Drawing.Point(643, 32)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 35)
        Me.TextBox10.TabIndex = 73
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(494, 169)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(144, 29)
        Me.Label47.TabIndex = 71
        Me.Label47.Text = "IR Strahlung"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(494, 122)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(109, 29)
        Me.Label48.TabIndex = 70
        Me.Label48.Text = "UV Level"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(494, 75)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(149, 29)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "Schneehöhe"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(494, 28)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(131, 29)
        Me.Label50.TabIndex = 68
        Me.Label50.Text = "Luftreinheit"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(350, 172)
        Me.ProgressBar1.Maximum = 1600
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(79, 23)
        Me.ProgressBar1.TabIndex = 66
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(350, 125)
        Me.ProgressBar2.Maximum = 1001
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(79, 23)
        Me.ProgressBar2.TabIndex = 65
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(350, 77)
        Me.ProgressBar3.Maximum = 1200
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(79, 23)
        Me.ProgressBar3.TabIndex = 64
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(350, 28)
        Me.ProgressBar4.Maximum = 1200
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(79, 23)
        Me.ProgressBar4.TabIndex = 63
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(289, 165)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 29)
        Me.Label31.TabIndex = 62
        Me.Label31.Text = "°C"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(289, 118)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 29)
        Me.Label35.TabIndex = 61
        Me.Label35.Text = "%"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(289, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(43, 29)
        Me.Label37.TabIndex = 60
        Me.Label37.Text = "lux"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox1.Location = New System.Drawing.Point(183, 213)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 35)
        Me.TextBox1.TabIndex = 59
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox2.Location = New System.Drawing.Point(183, 169)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 35)
        Me.TextBox2.TabIndex = 58
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox3.Location = New System.Drawing.Point(183, 122)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 35)
        Me.TextBox3.TabIndex = 57
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox4.Location = New System.Drawing.Point(183, 75)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 35)
        Me.TextBox4.TabIndex = 56
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox5.Location = New System.Drawing.Point(183, 28)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 35)
        Me.TextBox5.TabIndex = 55
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(34, 210)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(110, 29)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "Luftdruck"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(34, 165)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(139, 29)
        Me.Label39.TabIndex = 53
        Me.Label39.Text = "Temperatur"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(34, 118)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(144, 29)
        Me.Label40.TabIndex = 52
        Me.Label40.Text = "Feuchtigkeit"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(34, 71)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(123, 29)
        Me.Label41.TabIndex = 51
        Me.Label41.Text = "Lautstärke"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(34, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(114, 29)
        Me.Label42.TabIndex = 50
        Me.Label42.Text = "Helligkeit"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Silver
        Me.TabPage6.Controls.Add(Me.Label30)
        Me.TabPage6.Controls.Add(Me.read)
        Me.TabPage6.Controls.Add(Me.Button5)
        Me.TabPage6.Controls.Add(Me.Button4)
        Me.TabPage6.Controls.Add(Me.kommunikation_feld)
        Me.TabPage6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage6.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TabPage6.Location = New System.Drawing.Point(4, 38)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(934, 304)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Kommunikation"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(375, 15)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(107, 20)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Logger Daten"
        '
        'read
        '
        Me.read.Location = New System.Drawing.Point(375, 45)
        Me.read.Name = "read"
        Me.read.Size = New System.Drawing.Size(406, 229)
        Me.read.TabIndex = 14
        Me.read.Text = ""
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Location = New System.Drawing.Point(109, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(91, 44)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Clear"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(3, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 44)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Stop"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'kommunikation_feld
        '
        Me.kommunikation_feld.Location = New System.Drawing.Point(3, 45)
        Me.kommunikation_feld.Name = "kommunikation_feld"
        Me.kommunikation_feld.Size = New System.Drawing.Size(312, 229)
        Me.kommunikation_feld.TabIndex = 1
        Me.kommunikation_feld.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.verbinden)
        Me.Panel1.Controls.Add(Me.serialbox)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(0, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(204, 186)
        Me.Panel1.TabIndex = 2
        '
        'verbinden
        '
        Me.verbinden.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verbinden.Location = New System.Drawing.Point(40, 82)
        Me.verbinden.Name = "verbinden"
        Me.verbinden.Size = New System.Drawing.Size(98, 44)
        Me.verbinden.TabIndex = 11
        Me.verbinden.Text = "Verbinden"
        Me.verbinden.UseVisualStyleBackColor = True
        '
        'serialbox
        '
        Me.serialbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serialbox.FormattingEnabled = True
        Me.serialbox.Items.AddRange(New Object() {"COM?"})
        Me.serialbox.Location = New System.Drawing.Point(40, 39)
        Me.serialbox.Name = "serialbox"
        Me.serialbox.Size = New System.Drawing.Size(98, 28)
        Me.serialbox.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Anschluss"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.bezeichnung_text)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(276, 27)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(204, 90)
        Me.Panel2.TabIndex = 3
        '
        'bezeichnung_text
        '
        Me.bezeichnung_text.Enabled = False
        Me.bezeichnung_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bezeichnung_text.Location = New System.Drawing.Point(7, 51)
        Me.bezeichnung_text.Name = "bezeichnung_text"
        Me.bezeichnung_text.Size = New System.Drawing.Size(194, 26)
        Me.bezeichnung_text.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Bezeichnung"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.log_interval)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.progress)
        Me.Panel3.Controls.Add(Me.datum_progress)
        Me.Panel3.Controls.Add(Me.auslesen)
        Me.Panel3.Controls.Add(Me.zeit)
        Me.Panel3.Controls.Add(Me.loeschen)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(561, 27)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(317, 186)
        Me.Panel3.TabIndex = 3
        '
        'log_interval
        '
        Me.log_interval.AutoSize = True
        Me.log_interval.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.log_interval.Location = New System.Drawing.Point(143, 42)
        Me.log_interval.Name = "log_interval"
        Me.log_interval.Size = New System.Drawing.Size(14, 20)
        Me.log_interval.TabIndex = 19
        Me.log_interval.Text = "-"
        Me.log_interval.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(182, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 20)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "min"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(15, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 20)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Intervall"
        '
        'progress
        '
        Me.progress.AutoSize = True
        Me.progress.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progress.Location = New System.Drawing.Point(100, 106)
        Me.progress.Name = "progress"
        Me.progress.Size = New System.Drawing.Size(0, 20)
        Me.progress.TabIndex = 16
        '
        'datum_progress
        '
        Me.datum_progress.AutoSize = True
        Me.datum_progress.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datum_progress.Location = New System.Drawing.Point(15, 106)
        Me.datum_progress.Name = "datum_progress"
        Me.datum_progress.Size = New System.Drawing.Size(104, 20)
        Me.datum_progress.TabIndex = 15
        Me.datum_progress.Text = "Lese Daten..."
        Me.datum_progress.Visible = False
        '
        'auslesen
        '
        Me.auslesen.Enabled = False
        Me.auslesen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auslesen.Location = New System.Drawing.Point(93, 139)
        Me.auslesen.Name = "auslesen"
        Me.auslesen.Size = New System.Drawing.Size(90, 44)
        Me.auslesen.TabIndex = 8
        Me.auslesen.Text = "Auslesen"
        Me.auslesen.UseVisualStyleBackColor = True
        '
        'zeit
        '
        Me.zeit.AutoSize = True
        Me.zeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zeit.Location = New System.Drawing.Point(143, 70)
        Me.zeit.Name = "zeit"
        Me.zeit.Size = New System.Drawing.Size(14, 20)
        Me.zeit.TabIndex = 14
        Me.zeit.Text = "-"
        '
        'loeschen
        '
        Me.loeschen.Enabled = False
        Me.loeschen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loeschen.Location = New System.Drawing.Point(201, 139)
        Me.loeschen.Name = "loeschen"
        Me.loeschen.Size = New System.Drawing.Size(101, 44)
        Me.loeschen.TabIndex = 13
        Me.loeschen.Text = "Löschen"
        Me.loeschen.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Daten"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Zeit Logger"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Status"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.interval_box)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.speichern)
        Me.Panel4.Location = New System.Drawing.Point(276, 123)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(204, 90)
        Me.Panel4.TabIndex = 4
        '
        'interval_box
        '
        Me.interval_box.Enabled = False
        Me.interval_box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.interval_box.FormattingEnabled = True
        Me.interval_box.Items.AddRange(New Object() {"1", "2", "5", "10", "15", "30", "60"})
        Me.interval_box.Location = New System.Drawing.Point(7, 52)
        Me.interval_box.Name = "interval_box"
        Me.interval_box.Size = New System.Drawing.Size(98, 28)
        Me.interval_box.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Logging Intervall"
        '
        'speichern
        '
        Me.speichern.Enabled = False
        Me.speichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speichern.Location = New System.Drawing.Point(111, 43)
        Me.speichern.Name = "speichern"
        Me.speichern.Size = New System.Drawing.Size(90, 44)
        Me.speichern.TabIndex = 5
        Me.speichern.Text = "Speichern"
        Me.speichern.UseVisualStyleBackColor = True
        '
        'mySerialport
        '
        Me.mySerialport.BaudRate = 300
        Me.mySerialport.DataBits = 7
        Me.mySerialport.RtsEnable = True
        Me.mySerialport.WriteBufferSize = 5000
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CheckFileExists = False
        Me.SaveFileDialog1.Filter = " ""csv|*.csv"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 564)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.energielogger)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Energielogger"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.energielogger.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZeitSynchronisierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatenModemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadEinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreiberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents energielogger As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents speichern As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents interval_box As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents verbinden As System.Windows.Forms.Button
    Friend WithEvents serialbox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bezeichnung_text As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sensor5 As System.Windows.Forms.TextBox
    Friend WithEvents sensor4 As System.Windows.Forms.TextBox
    Friend WithEvents sensor3 As System.Windows.Forms.TextBox
    Friend WithEvents sensor2 As System.Windows.Forms.TextBox
    Friend WithEvents sensor1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents loeschen As System.Windows.Forms.Button
    Friend WithEvents mySerialport As System.IO.Ports.SerialPort
    Friend WithEvents kommunikation_feld As System.Windows.Forms.RichTextBox
    Friend WithEvents zeit As System.Windows.Forms.Label
    Friend WithEvents auslesen As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Sensor1Bar As System.Windows.Forms.ProgressBar
    Friend WithEvents Sensor5Bar As System.Windows.Forms.ProgressBar
    Friend WithEvents Sensor4Bar As System.Windows.Forms.ProgressBar
    Friend WithEvents Sensor3Bar As System.Windows.Forms.ProgressBar
    Friend WithEvents Sensor2Bar As System.Windows.Forms.ProgressBar
    Friend WithEvents bar_temperatur As System.Windows.Forms.ProgressBar
    Friend WithEvents bar_feuchtigkeit As System.Windows.Forms.ProgressBar
    Friend WithEvents bar_lautstaerke As System.Windows.Forms.ProgressBar
    Friend WithEvents bar_helligkeit As System.Windows.Forms.ProgressBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents bewegung As System.Windows.Forms.TextBox
    Friend WithEvents temperatur As System.Windows.Forms.TextBox
    Friend WithEvents feuchtigkeit As System.Windows.Forms.TextBox
    Friend WithEvents lautstaerke As System.Windows.Forms.TextBox
    Friend WithEvents helligkeit As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents read As System.Windows.Forms.RichTextBox
    Friend WithEvents progress As System.Windows.Forms.Label
    Friend WithEvents datum_progress As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents log_interval As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents empfangen As System.Windows.Forms.ProgressBar
    Friend WithEvents Value2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Value1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents zaehler As System.Windows.Forms.TextBox
    Friend WithEvents status As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Daten As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents zahlerdata As System.Windows.Forms.RichTextBox
    Friend WithEvents zaehlertyp As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BaudTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Filter2 As System.Windows.Forms.TextBox
    Friend WithEvents Filter1 As System.Windows.Forms.TextBox
    Friend WithEvents BaudNameLabel As System.Windows.Forms.Label
    Friend WithEvents SwLabel As System.Windows.Forms.Label
    Friend WithEvents Filter2NameLabel As System.Windows.Forms.Label
    Friend WithEvents Filter1NameLabel As System.Windows.Forms.Label
    Friend WithEvents Obis1RichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents impuls As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar7 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar8 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar9 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar10 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents BaudrateLabel As System.Windows.Forms.Label
    Friend WithEvents Filter2Label As System.Windows.Forms.Label
    Friend WithEvents Filter1Label As System.Windows.Forms.Label
    Friend WithEvents BcRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents Obis2RichTextBox As System.Windows.Forms.RichTextBox

End Class
