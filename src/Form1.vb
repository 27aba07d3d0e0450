Public Class Form1
    Public state As Integer
    Public logger As Integer
    ''' <summary>
    ''' Set to 1 on connect. The first parser that recognises a logger kind selects that kind's tab
    ''' and clears this flag, so the tab changes only once per connection and the user can switch
    ''' tabs freely afterwards.
    ''' </summary>
    Public locked_tab As Integer
    Public ignore As Integer
    Public send As Integer
    Private Const Unix1970 As Long = 25569
    Public buffer As String
    Private serialPort1 As Object
    ''' <summary>
    ''' Declared WithEvents so Serial_dataReceived can handle its DataReceived event.
    ''' </summary>
    Private WithEvents monitor As SerialPortMonitor

    ''' <summary>
    ''' Common signature of every parser, so Invoke can run each one on the UI thread; the parsers
    ''' shown never read Target.
    ''' </summary>
    Public Delegate Sub WriteTextDelegate(ByVal Target As Label, ByVal Text As String)
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim aPortNames() As String = IO.Ports.SerialPort.GetPortNames
        For Each sPortName As String In aPortNames
            serialbox.Items.Add(sPortName)
        Next
        ' Expects at least one port to exist, and preselects the first one.
        serialbox.SelectedIndex = 0
        monitor = New SerialPortMonitor(mySerialport)
        ' Closes the port at process exit if it is still connected.
        AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf Form1_ProcessExit
    End Sub
    Private Sub Form1_ProcessExit(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The connection state is taken from the button caption; no flag is kept for it.
        If verbinden.Text Like "Verbunden" Then
            mySerialport.Close()
        End If
    End Sub
    Private Sub verbinden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verbinden.Click
        ' Resetting the kind here makes the next received lines decide it again.
        logger = 0
        If verbinden.Text Like "Verbunden" Then
            mySerialport.Close()
            verbinden.Text = "Verbinden"
            verbinden.BackColor = Color.Gray
            serialbox.Enabled = True
            bezeichnung_text.Enabled = False
            interval_box.Enabled = False
            speichern.Enabled = False
            auslesen.Enabled = False
            loeschen.Enabled = False
            zaehlertyp.Enabled = False
            locked_tab = 0

        Else
            locked_tab = 1
            ' The name box is cleared so that this logger's @Send and @Bez are read again.
            bezeichnung_text.Text = ""


            mySerialport.PortName = serialbox.SelectedItem.ToString
            ' Fixed line settings: 57600 baud, 7 data bits, no parity, one stop bit, with RTS
            ' raised.
            mySerialport.BaudRate = 57600
            mySerialport.Parity = IO.Ports.Parity.None
            mySerialport.StopBits = IO.Ports.StopBits.One
            mySerialport.DataBits = 7
            mySerialport.Handshake = IO.Ports.Handshake.None
            mySerialport.RtsEnable = True
            Try
                ' If the port is already open, the method returns without touching the controls.
                If mySerialport.IsOpen Then
                    Exit Sub
                End If
                mySerialport.Open()
                verbinden.BackColor = Color.Green
                verbinden.Text = "Verbunden"
                state = 1
                serialbox.Enabled = False
                bezeichnung_text.Enabled = True
                interval_box.Enabled = True
                speichern.Enabled = True
                auslesen.Enabled = True
                loeschen.Enabled = True

            Catch ex As Exception
                ' On any failure to open, only the caption changes. Because it is then not
                ' "Verbunden", the next click tries to open the port again.
                verbinden.Text = "Error"
            End Try

        End If
    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub loeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loeschen.Click
        Dim MyPromptMsg As String
        Dim MyPromptTitle As String
        Dim MyPromptResponse As MsgBoxResult
        Dim MyPromptButtons As MsgBoxStyle

        MyPromptMsg = "Loggerdaten löschen?"
        MyPromptTitle = "Löschen"
        ' DefaultButton2 makes "No" the preselected answer, so pressing Enter does not erase the
        ' logger's data.
        MyPromptButtons = MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical

        MyPromptResponse = MsgBox(MyPromptMsg, MyPromptButtons, MyPromptTitle)
        If MyPromptResponse = MsgBoxResult.Yes Then
            ' WriteLine adds the port's NewLine after the explicit vbCrLf.
            mySerialport.WriteLine("!clear" + vbCrLf)
            MsgBox("Daten gelöscht!!", , MyPromptTitle)
        End If
    End Sub
    ''' <summary>
    ''' This runs on the SerialPortMonitor's thread. ReadLine blocks until a full line arrives. Each
    ''' Invoke runs one parser on the UI thread and waits for it, so the parsers run in this order.
    ''' </summary>
    Private Sub Serial_dataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles monitor.DataReceived
        ' The cast expects the monitor to raise the event with the SerialPort as its sender.
        Dim line As String = CType(sender, IO.Ports.SerialPort).ReadLine
        ' The raw line is shown first. Every line then goes to all the parsers below, and one line
        ' can match more than one of them.
        Me.Invoke(New WriteTextDelegate(AddressOf WriteText), New Object() {Me.Label1, line})

        Me.Invoke(New WriteTextDelegate(AddressOf time), New Object() {Label1, line})
        Me.Invoke(New WriteTextDelegate(AddressOf umwelt), New Object() {Me.Label1, line})
        Me.Invoke(New WriteTextDelegate(AddressOf temperature), New Object() {Label1, line})
        Me.Invoke(New WriteTextDelegate(AddressOf impulslogger), New Object() {Label1, line})
        Me.Invoke(New WriteTextDelegate(AddressOf interval), New Object() {Label1, line})
        Me.Invoke(New WriteTextDelegate(AddressOf bezeichnung), New Object() {Label1, line})
        Me.Invoke(New WriteTextDelegate(AddressOf readout), New Object() {Label1, line})
        Me.Invoke(New WriteTextDelegate(AddressOf zaehlerlogger), New Object() {Label1, line})
    End Sub

    Sub WriteText(ByVal Target As Label, ByVal text As String)
        ' Lines are only appended while Button4 reads "Stop", which Button4_Click toggles.
        If Button4.Text Like "*Stop*" Then
            kommunikation_feld.Text += text
        End If

    End Sub
    Sub interval(ByVal Target As Label, ByVal text As String)
        text = text.Trim
        If logger = 1 Then
            ' On a meter logger the value follows "@Int". Splitting on 't' turns "@Int15" into
            ' "@In" and "15", so parts(1) is "15".
            If text.Contains("@Int") Then
                Dim parts() As String = text.Split("t")
                log_interval.Text = parts(1)
            End If

        Else
            ' Other loggers send "Intervall:15"; parts(1) is the text after the first colon.
            If text.Contains("Intervall:") Then
                Dim parts() As String = text.Split(":")
                log_interval.Text = parts(1)
            End If
        End If
    End Sub
    Sub time(ByVal Target As Label, ByVal text As String)
        text = text.Trim
        If text.Contains("@T:") Then
            Dim parts() As String = text.Split(":")
            For i As Integer = 0 To parts.Length - 1
                zeit.Text = parts(i)
                Dim d As Double
                If IsNumeric(parts(i)) AndAlso Double.TryParse(parts(i), d) Then
                    zeit.Text = ConvertTimestamp(d)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Each "@&gt;" record is "seconds;values...". The marker is removed, the first field is turned
    ''' into a date, and the other fields are added back with ";". For example, "@&gt;86400;21.5"
    ''' adds the date for 1970-01-02 followed by ";21.5" and a line break.
    ''' </summary>
    Sub readout(ByVal Target As Label, ByVal text As String)
        text = text.Trim
        If text.Contains("@>") Then
            text = Replace(text, "@>", "", , , CompareMethod.Binary)
            Dim parts() As String = text.Split(";")
            Dim d As Double
            If Double.TryParse(parts(0), d) Then
                ' The Date is turned into text in the current culture's format.
                read.Text += ConvertTimestamp(d)
                ' Shows the date of the latest record so the user can follow the readout.
                progress.Text = ConvertTimestamp(d)
            End If

            For i As Integer = 1 To parts.Length - 1
                read.Text += ";"
                read.Text += parts(i)
            Next
            read.Text += vbCrLf

            ' The "<end" line has already been added to read above, so it also ends up in the
            ' saved file. This branch then ends the readout that auslesen_Click started.
            If text.Contains("<end") Then
                auslesen.Enabled = True
                progress.Visible = False
                datum_progress.Visible = False
                Dim SaveFile As New SaveFileDialog()
                SaveFile.DefaultExt = "*.csv"
                SaveFile.Filter = "csv Files|*.csv"
                SaveFile.FileName = bezeichnung_text.Text
                ' And, not AndAlso, so both sides are always evaluated.
                If SaveFile.ShowDialog() = System.Windows.Forms.DialogResult.OK And SaveFile.FileName.Length > 0 Then
                    read.SaveFile(SaveFile.FileName, RichTextBoxStreamType.PlainText)
                End If
            End If

        End If

    End Sub
    Sub bezeichnung(ByVal Target As Label, ByVal text As String)
        ' Only read while the box is empty, which verbinden_Click ensures right after connecting,
        ' so the user's edits are not overwritten later.
        If bezeichnung_text.Text = "" Then
            text = text.Trim
            If text.Contains("@Bez") Then
                Dim parts() As String = text.Split(" ")
                ' Each word after "@Bez" overwrites the box, so the last space-separated word is
                ' what remains.
                For i As Integer = 1 To parts.Length - 1
                    bezeichnung_text.Text = parts(i)
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles meter logger lines. Every If below is checked separately, so one line can update
    ''' several fields.
    ''' </summary>
    Sub zaehlerlogger(ByVal Target As Label, ByVal text As String)
        If text.Contains("@NoData") Then
            status.Text = "Offline"
            status.BackColor = Color.Red
        End If
        If text.Contains("D1") Then
            ' The part after the last colon remains in Value1TextBox.
            Dim parts() As String = text.Split(":")
            For i As Integer = 1 To parts.Length - 1
                Value1TextBox.Text = parts(i)
            Next
        End If
        If text.Contains("->") Then
            ' Resetting before the increment leaves 1 here. Since "->" also contains ">", the
            ' branch further down adds one more: a bar at 5 ends at 2.
            If empfangen.Value > 0 Then
                empfangen.Value = 0
            End If

            ' Appended without a separator; the only line breaks are those inside the received
            ' text.
            zahlerdata.Text += text
            empfangen.Value = empfangen.Value + 1
            status.BackColor = Color.Green
            status.Text = "online"

        End If
        If text.Contains("D2") Then
            Dim parts() As String = text.Split(":")
            For i As Integer = 1 To parts.Length - 1
                Value2TextBox.Text = parts(i)
            Next
        End If
        If text.Contains("@O1") Then
            Dim parts() As String = text.Split(" ")
            For i As Integer = 1 To parts.Length - 1
                Filter1.Text = parts(i)
            Next
        End If
        If text.Contains("/") Then
            ' Any line containing "/" sets zaehler to the part after the last slash, for example
            ' "A/B" gives "B".
            Dim parts() As String = text.Split("/")
            For i As Integer = 1 To parts.Length - 1
                zaehler.Text = parts(i)
            Next
        End If
        If text.Contains("@O2") Then
            Dim parts() As String = text.Split(" ")
            For i As Integer = 1 To parts.Length - 1
                Filter2.Text = parts(i)
            Next
        End If
        If text.Contains("@SW1") Then
            SwTextBox.Text = "1"
            ' "Warten..." is set by speichern_Click for meter loggers, so the configuration is
            ' sent only after the logger confirms with @SW1. Both buffers are cleared before
            ' writing.
            If speichern.Text Like "Warten..." Then
                mySerialport.DiscardOutBuffer()
                mySerialport.DiscardInBuffer()


                ' Carries the name with CRLF removed, zaehler=1, the interval and the three meter
                ' fields. It ends with vbCr plus the port's NewLine.
                mySerialport.WriteLine("!config" + vbCrLf + "bez=" + Replace(bezeichnung_text.Text, vbCrLf, "", , , CompareMethod.Binary) + vbCrLf + "zaehler=1" + vbCrLf + "interval=" & interval_box.SelectedItem & vbCrLf & "OC1=" & Obis1RichTextBox.Text & vbCrLf & "OC2=" & Obis2RichTextBox.Text & vbCrLf & "BC=" & BcRichTextBox.Text & vbCr)


                Dim MyPromptMsg As String
                Dim MyPromptTitle As String
                Dim MyPromptButtons As MsgBoxStyle

                MyPromptMsg = "Loggerdaten gespeichert, Akutualisierung dauert ca. 20s"
                MyPromptTitle = "Information"
                MyPromptButtons = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2
                ' Restoring the caption means each click sends the configuration only once.
                speichern.Text = "Speichern"
                MsgBox(MyPromptMsg, MyPromptButtons, MyPromptTitle)

            End If

        End If
        If text.Contains("@Baud") Then
            Dim parts() As String = text.Split(" ")
            For i As Integer = 1 To parts.Length - 1
                BaudTextBox.Text = parts(i)
                ' A reported baud rate also enables the meter type choice.
                zaehlertyp.Enabled = True
            Next
        End If


        If text.Contains(">") Then

            ' Wraps before incrementing, so the bar never goes past 100: at 100 it goes 0 and then
            ' 1.
            If empfangen.Value > 99 Then
                empfangen.Value = 0
            End If
            empfangen.Value = empfangen.Value + 1


        End If
        ' @Send only counts while no name has arrived in this connection. If @Bez comes first, the
        ' kind stays 0.
        If bezeichnung_text.Text = "" Then
            text = text.Trim
            If text.Contains("@Send") Then
                send = 1
                If locked_tab <> 0 Then
                    energielogger.SelectedIndex = 0
                    locked_tab = 0
                End If
                logger = 1
                zaehlertyp.Enabled = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Seconds since 1970-01-01 00:00, with no time zone conversion. For example, 90 gives
    ''' 00:01:30, and negative values give times before 1970.
    ''' </summary>
    Function ConvertTimestamp(ByVal timestamp As Double) As Date
        Return New Date(1970, 1, 1, 0, 0, 0).AddSeconds(timestamp)
    End Function

    Sub temperature(ByVal Target As Label, ByVal text As String)
        text = text.Trim
        ' These are "Sensor n:" lines. After each loop, i equals parts.Length, so parts(i - 1) is
        ' the last field.
        If text.Contains("Sensor") Then
            If locked_tab <> 0 Then
                energielogger.SelectedIndex = 2
                locked_tab = 0
            End If
            logger = 3
            ' Each sensor number is tested separately against the whole line.
            If text.Contains("1:") Then
                Dim parts() As String = text.Split(":")
                Dim i As Integer
                For i = 0 To parts.Length - 1
                    sensor1.Text = parts(i)
                Next
                If IsNumeric(parts(i - 1)) = True Then
                    ' The implicit String to Decimal conversion follows the current culture.
                    Dim d As Decimal = parts(i - 1)
                    ' The offset of 5000 keeps negative readings positive. For example, -12.5
                    ' becomes 4987.5, which is stored as 4988. The result has to lie within the
                    ' bar's range.
                    Sensor1Bar.Value = d + 5000

                End If


            End If
            If text.Contains("2:") Then
                Dim parts() As String = text.Split(":")
                Dim i As Integer
                For i = 0 To parts.Length - 1
                    sensor2.Text = parts(i)
                Next
                If IsNumeric(parts(i - 1)) = True Then
                    Dim d As Decimal = parts(i - 1)
                    Sensor2Bar.Value = d + 5000

                End If
            End If
            If text.Contains("3:") Then
                Dim parts() As String = text.Split(":")
                Dim i As Integer
                For i = 0 To parts.Length - 1
                    sensor3.Text = parts(i)
                Next
                If IsNumeric(parts(i - 1)) = True Then
                    Dim d As Decimal = parts(i - 1)
                    Sensor3Bar.Value = d + 5000
                End If
            End If
            If text.Contains("4:") Then
                Dim parts() As String = text.Split(":")
                Dim i As Integer
                For i = 0 To parts.Length - 1
                    sensor4.Text = parts(i)
                Next
                If IsNumeric(parts(i - 1)) = True Then
                    Dim d As Decimal = parts(i - 1)
                    Sensor4Bar.Value = d + 5000

                End If

            End If
            If text.Contains("5:") Then
                Dim parts() As String = text.Split(":")
                Dim i As Integer
                For i = 0 To parts.Length - 1
                    sensor5.Text = parts(i)
                Next
                If IsNumeric(parts(i - 1)) = True Then
                    Dim d As Decimal = parts(i - 1)
                    Sensor5Bar.Value = d + 5000

                End If
            End If
        End If
    End Sub
    Sub impulslogger(ByVal Target As Label, ByVal text As String)

        text = text.Trim
        ' A line containing "Impuls" marks a pulse logger; impuls gets the part after the last
        ' colon.
        If text.Contains("Impuls") Then
            If locked_tab <> 0 Then
                energielogger.SelectedIndex = 3
                locked_tab = 0
            End If
            logger = 4
            Dim parts() As String = text.Split(":")
            Dim i As Integer
            For i = 0 To parts.Length - 1
                impuls.Text = parts(i)
            Next

        End If

    End Sub
    Sub umwelt(ByVal Target As Label, ByVal text As String)
        text = text.Trim
        ' Only a "Licht:" line sets the kind and the tab; the other environment fields update
        ' whatever the kind is.
        If text.Contains("Licht:") Then
            logger = 2
            If locked_tab <> 0 Then
                energielogger.SelectedIndex = 1
                locked_tab = 0
            End If

            Dim parts() As String = text.Split(":")
            Dim i As Integer
            For i = 0 To parts.Length - 1
                helligkeit.Text = parts(i)
            Next
            If IsNumeric(parts(i - 1)) = True Then
                Dim d As Decimal = parts(i - 1)
                ' Convert.ToInt32 rounds halves to even, so 12.5 becomes 12.
                bar_helligkeit.Value = System.Convert.ToInt32(d)

            End If


        End If
        If text.Contains("Schall:") Then
            Dim parts() As String = text.Split(":")
            Dim i As Integer
            For i = 0 To parts.Length - 1
                lautstaerke.Text = parts(i)
            Next
            If IsNumeric(parts(i - 1)) = True Then
                Dim d As Decimal = parts(i - 1)
                bar_lautstaerke.Value = System.Convert.ToInt32(d)
            End If
        End If
        If text.Contains("Feuchtigkeit:") Then
            Dim parts() As String = text.Split(":")
            Dim i As Integer
            For i = 0 To parts.Length - 1
                feuchtigkeit.Text = parts(i)
            Next
            If IsNumeric(parts(i - 1)) = True Then
                Dim d As Decimal = parts(i - 1)
                bar_feuchtigkeit.Value = System.Convert.ToInt32(d)
            End If
        End If
        If text.Contains("Temperatur:") Then
            Dim parts() As String = text.Split(":")
            Dim i As Integer
            For i = 0 To parts.Length - 1
                temperatur.Text = parts(i)
            Next
            If IsNumeric(parts(i - 1)) = True Then
                Dim d As Decimal = parts(i - 1)
                ' Temperature uses an offset of 500: -3.2 becomes 496.8, stored as 497.
                bar_temperatur.Value = d + 500
            End If
        End If
        If text.Contains("Bewegung:") Then
            Dim parts() As String = text.Split(":")
            Dim i As Integer
            For i = 0 To parts.Length - 1
                bewegung.Text = parts(i)
            Next
            ' Any value containing "on" shows red, and everything else shows green.
            If parts(i - 1).Contains("on") Then
                bewegung.BackColor = Color.Red
            Else
                bewegung.BackColor = Color.Green
            End If

        End If

    End Sub

    Private Sub speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles speichern.Click
        ' The comparison is late-bound; with nothing selected, SelectedItem is Nothing, which
        ' compares as 0, so the message below is shown.
        If interval_box.SelectedItem > 0 Then
            If logger = 1 Then
                ' The meter type must be chosen, because its preset fills the OC1, OC2 and BC
                ' fields sent with the configuration.
                If zaehlertyp.SelectedIndex > -1 Then
                    speichern.Text = "Warten..."
                Else
                    Dim MyPromptMsg As String
                    Dim MyPromptTitle As String
                    Dim MyPromptButtons As MsgBoxStyle

                    MyPromptMsg = "Zählertyp nicht ausgewählt"
                    MyPromptTitle = "Zählertyp"
                    MyPromptButtons = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2
                    MsgBox(MyPromptMsg, MyPromptButtons, MyPromptTitle)
                End If

            End If

            If logger > 1 Then
                ' Other loggers get the shorter configuration, with no meter fields, sent
                ' immediately.
                mySerialport.WriteLine("!config" + vbCrLf + "bez=" + Replace(bezeichnung_text.Text, vbCrLf, "", , , CompareMethod.Binary) + vbCrLf + "interval=" & interval_box.SelectedItem & vbCrLf)
            End If

            ' No logger kind has been recognised from the received lines yet.
            If logger = 0 Then

                Dim MyPromptMsg As String
                Dim MyPromptTitle As String
                Dim MyPromptButtons As MsgBoxStyle

                MyPromptMsg = "Daten werden geladen"
                MyPromptTitle = "Logger"
                MyPromptButtons = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2
                MsgBox(MyPromptMsg, MyPromptButtons, MyPromptTitle)

            End If
        Else
            Dim MyPromptMsg As String
            Dim MyPromptTitle As String
            Dim MyPromptButtons As MsgBoxStyle

            MyPromptMsg = "Loggerinterval nicht ausgewählt"
            MyPromptTitle = "Loggerinterval"
            MyPromptButtons = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2
            MsgBox(MyPromptMsg, MyPromptButtons, MyPromptTitle)

        End If


    End Sub

    Private Sub auslesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles auslesen.Click
        ' auslesen stays disabled until readout sees "<end".
        mySerialport.WriteLine("!read" + vbCrLf)
        auslesen.Enabled = False
        progress.Visible = True
        datum_progress.Visible = True
        read.Text = ""
        ' Only kinds 2 and 3 get a header line; other kinds start with a blank line.
        If logger = 2 Then read.Text += "Datum;Presenz;Temperature [C];Feuchtigkeit[%];Helligkeit;Schall"
        If logger = 3 Then read.Text += "Datum;Sensor1;Sensor2;Sensor3;Sensor4;Sensor5"
        read.Text += vbCrLf

    End Sub

    Private Sub ZeitSynchronisierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZeitSynchronisierenToolStripMenuItem.Click
        ' Sends local time as seconds since 1970. ConvertTimestamp does no zone conversion either,
        ' so dates read back show local time. CStr formats the fractional seconds using the
        ' current culture.
        mySerialport.WriteLine("!time " + CStr((DateTime.Now - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds) + vbCrLf)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' WriteText reads this caption to decide whether to append raw lines.
        If Button4.Text Like "*Stop*" Then
            Button4.Text = "Start"
        Else
            Button4.Text = "Stop"
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        kommunikation_feld.Text = ""
    End Sub

    Private Sub datum_progress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datum_progress.Click

    End Sub

    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Shows the meter fields that are hidden by default.
        Obis1RichTextBox.Visible = True
        SwTextBox.Visible = True
        Filter1.Visible = True
        Filter2.Visible = True
        BaudTextBox.Visible = True

        Filter1NameLabel.Visible = True
        Filter2NameLabel.Visible = True
        SwLabel.Visible = True
        BaudNameLabel.Visible = True

        Filter1Label.Visible = True
        Filter2Label.Visible = True
        BaudrateLabel.Visible = True


        Obis1RichTextBox.Visible = True
        Obis2RichTextBox.Visible = True
        BcRichTextBox.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim SaveFile As New SaveFileDialog()

        SaveFile.DefaultExt = "*.txt"
        SaveFile.Filter = "txt Files|*.txt"
        ' The file name defaults to the logger name read from @Bez.
        SaveFile.FileName = bezeichnung_text.Text

        If SaveFile.ShowDialog() = System.Windows.Forms.DialogResult.OK And SaveFile.FileName.Length > 0 Then
            ' Saves the raw "->" lines collected by zaehlerlogger.
            zahlerdata.SaveFile(SaveFile.FileName, RichTextBoxStreamType.PlainText)

        End If
    End Sub

    Private Sub zaehlertyp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zaehlertyp.SelectedIndexChanged
        ' Each of the first three entries loads a preset pair of meter codes with BC set to 1. Any
        ' other index leaves the fields unchanged.
        If zaehlertyp.SelectedIndex = 0 Then 'Elster, L+G
            Obis1RichTextBox.Text = "8.0("
            Obis2RichTextBox.Text = "8.0("
            BcRichTextBox.Text = "1"
        End If

        If zaehlertyp.SelectedIndex = 1 Then 'ABB, Siemens
            Obis1RichTextBox.Text = "1.8.1("
            Obis2RichTextBox.Text = "1.8.1("
            BcRichTextBox.Text = "1"
        End If
        If zaehlertyp.SelectedIndex = 2 Then 'L+G E650
            Obis1RichTextBox.Text = "1.8.1("
            Obis2RichTextBox.Text = "1.8.2("
            BcRichTextBox.Text = "1"
        End If

    End Sub

    Private Sub Label48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label48.Click

    End Sub

    Private Sub TreiberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreiberToolStripMenuItem.Click
        Dim MyPromptMsg As String
        Dim MyPromptTitle As String
        Dim MyPromptButtons As MsgBoxStyle

        MyPromptMsg = "Treiber können hier bezogen werden" + vbCrLf + "http://downloads.example/logger/driver.zip"
        MyPromptTitle = "Treiber"
        MyPromptButtons = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2
        MsgBox(MyPromptMsg, MyPromptButtons, MyPromptTitle)
    End Sub

    Private Sub serialbox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles serialbox.SelectedIndexChanged

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Closing the form ends the process, and Form1_ProcessExit then closes the port if it is
        ' still connected.
        Me.Close()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        AboutBox2.Show()
    End Sub

    Private Sub DatenModemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatenModemToolStripMenuItem.Click
        Dim MyPromptMsg As String
        Dim MyPromptTitle As String
        Dim MyPromptButtons As MsgBoxStyle

        ' Shows a fixed message only; nothing is sent to the logger.
        MyPromptMsg = "Funktion für angeschlossenen Energielogger nicht verfügbar"
        MyPromptTitle = "Modem"
        MyPromptButtons = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2
        MsgBox(MyPromptMsg, MyPromptButtons, MyPromptTitle)
    End Sub

    Private Sub UploadEinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadEinstellungenToolStripMenuItem.Click
        Dim MyPromptMsg As String
        Dim MyPromptTitle As String
        Dim MyPromptButtons As MsgBoxStyle

        ' Shows a fixed message only; no connection is attempted.
        MyPromptMsg = "Energiechart nicht verbunden. Bitte manuell einloggen"
        MyPromptTitle = "Energiechart"
        MyPromptButtons = MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2
        MsgBox(MyPromptMsg, MyPromptButtons, MyPromptTitle)
    End Sub
End Class
