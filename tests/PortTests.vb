''' <summary>What crosses the port, with the tests playing the logger.</summary>
<Collection("Form1")>
Public Class PortTests

    Private Shared ReadOnly Stamp As String = CStr(New Date(2023, 11, 14, 22, 13, 20))

    <Fact>
    Public Sub Verbinden_opens_the_port_at_57600_7N1_with_RTS_and_a_second_click_closes_it()
        Using session As New Session()
            Run(Sub()
                    Dim form = session.Form
                    Dim port = form.mySerialport
                    Assert.True(port.IsOpen)
                    ' The five settings are compared as one string array so that a failure shows
                    ' them all: 57600 baud, 7 data bits, no parity, one stop bit and RTS on.
                    Assert.Equal({"57600", "7", "None", "One", "True"}, {port.BaudRate.ToString(), port.DataBits.ToString(), port.Parity.ToString(), port.StopBits.ToString(), port.RtsEnable.ToString()})
                    Assert.Equal(Color.Green, form.verbinden.BackColor)
                    ' While connected, the save, read, clear, interval and name controls are
                    ' enabled and the port list is locked. The second click below must reverse
                    ' both.
                    Assert.True(form.speichern.Enabled And form.auslesen.Enabled And form.loeschen.Enabled And form.interval_box.Enabled And form.bezeichnung_text.Enabled)
                    Assert.False(form.serialbox.Enabled)
                    form.verbinden.PerformClick()
                    Assert.False(port.IsOpen)
                    Assert.Equal("Verbinden", form.verbinden.Text)
                    Assert.True(form.serialbox.Enabled)
                    Assert.False(form.speichern.Enabled)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Verbinden_without_a_port_gives_Error()
        Using session As New Session(connect:=False)
            ' With connect:=False the list still shows the "COM?" placeholder, so the click has no
            ' port to open. It must leave the button reading "Error" with every logger control
            ' disabled.
            Run(Sub() session.Form.verbinden.PerformClick())
            Run(Sub()
                    Assert.Equal("Error", session.Form.verbinden.Text)
                    Assert.True(session.Form.serialbox.Enabled)
                    Assert.False(session.Form.speichern.Enabled Or session.Form.auslesen.Enabled Or session.Form.loeschen.Enabled Or session.Form.interval_box.Enabled Or session.Form.bezeichnung_text.Enabled)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Header_lines_fill_interval_and_an_empty_name_and_time_and_Send_after_a_name_is_no_meter()
        Using session As New Session()
            ' The two "@Bez" lines check that only the first name fills the empty box. "@Send"
            ' arriving after a name must not mark a meter, so logger stays 0.
            session.Send("Intervall:15", "@Bez Keller", "@Bez Dach", "@Send", "@T:1700000000")
            ' The time line is sent last, so waiting for it shows that the earlier lines were
            ' handled, given that the form reads lines in order.
            Assert.True(session.Holds(Function(f) f.zeit.Text = Stamp))
            Run(Sub()
                    Assert.Equal("15", session.Form.log_interval.Text)
                    Assert.Equal("Keller", session.Form.bezeichnung_text.Text)
                    Assert.Equal(0, session.Form.logger)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Meter_lines_fill_the_meter_view()
        Using session As New Session()
            ' For a meter, "@Int5" must win over the later "Intervall:9". "/ELS5" must show
            ' without its slash, and the "->" line must land in the meter text.
            session.Send("@Send", "@Int5", "Intervall:9", "/ELS5", "@Baud 9600", "@O1 8.0(", "@O2 1.8.2(", "D1:123.4", "D2:56.7", "->1.8.1(000123.4*kWh)")
            Assert.True(session.Holds(Function(f) f.status.Text = "online"))
            Run(Sub()
                    Dim form = session.Form
                    Assert.Equal(1, form.logger)
                    Assert.True(form.zaehlertyp.Enabled)
                    Assert.Equal("5", form.log_interval.Text)
                    Assert.Equal({"ELS5", "9600", "8.0(", "1.8.2(", "123.4", "56.7"}, {form.zaehler.Text.Trim(), form.BaudTextBox.Text.Trim(), form.Filter1.Text.Trim(), form.Filter2.Text.Trim(), form.Value1TextBox.Text.Trim(), form.Value2TextBox.Text.Trim()})
                    Assert.Contains("->1.8.1(000123.4*kWh)", form.zahlerdata.Text)
                    Assert.Equal(Color.Green, form.status.BackColor)
                    Assert.Equal(2, form.empfangen.Value)
                End Sub)
            ' "@NoData" must switch the status from green "online" to red "Offline".
            session.Send("@NoData")
            Assert.True(session.Holds(Function(f) f.status.Text = "Offline" And f.status.BackColor = Color.Red))
        End Using
    End Sub

    <Fact>
    Public Sub Environment_lines_fill_the_environment_view()
        Using session As New Session()
            session.Send("Licht:120", "Schall:40", "Feuchtigkeit:55", "Temperatur:21", "Bewegung:on")
            Assert.True(session.Holds(Function(f) f.bewegung.BackColor = Color.Red))
            Run(Sub()
                    Dim form = session.Form
                    Assert.Equal(2, form.logger)
                    Assert.Equal({"120", "40", "55", "21"}, {form.helligkeit.Text, form.lautstaerke.Text, form.feuchtigkeit.Text, form.temperatur.Text})
                    ' The light, sound and humidity bars take each value as sent, while the
                    ' temperature bar adds 500, so 21 becomes 521.
                    Assert.Equal({120, 40, 55, 521}, {form.bar_helligkeit.Value, form.bar_lautstaerke.Value, form.bar_feuchtigkeit.Value, form.bar_temperatur.Value})
                End Sub)
            session.Send("Bewegung:off")
            Assert.True(session.Holds(Function(f) f.bewegung.BackColor = Color.Green))
        End Using
    End Sub

    <Fact>
    Public Sub Temperature_lines_fill_the_five_sensors()
        Using session As New Session()
            session.Send("Sensor 1:21", "Sensor 2:22", "Sensor 3:23", "Sensor 4:24", "Sensor 5:-12")
            ' Sensor 5 is sent last and waited on, and its -12 also checks that the minus sign
            ' survives.
            Assert.True(session.Holds(Function(f) f.sensor5.Text = "-12"))
            Run(Sub()
                    Dim form = session.Form
                    Assert.Equal(3, form.logger)
                    Assert.Equal({"21", "22", "23", "24"}, {form.sensor1.Text, form.sensor2.Text, form.sensor3.Text, form.sensor4.Text})
                    ' Each sensor bar adds 5000 to its reading: 21 gives 5021 and -12 gives 4988.
                    Assert.Equal({5021, 5022, 5023, 5024, 4988}, {form.Sensor1Bar.Value, form.Sensor2Bar.Value, form.Sensor3Bar.Value, form.Sensor4Bar.Value, form.Sensor5Bar.Value})
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Impulse_line_fills_the_pulse_view()
        Using session As New Session()
            session.Send("Impuls:42")
            Assert.True(session.Holds(Function(f) f.impuls.Text = "42" And f.logger = 4))
        End Using
    End Sub

    <Fact>
    Public Sub The_first_kind_chooses_the_tab_once_per_connection()
        Using session As New Session()
            session.Send("Impuls:1")
            Assert.True(session.Holds(Function(f) f.energielogger.SelectedIndex = 3))
            session.Send("Licht:5")
            Assert.True(session.Holds(Function(f) f.helligkeit.Text = "5"))
            ' The later environment line still fills its view, but the tab chosen by the first
            ' kind stays at index 3.
            Assert.Equal(3, Run(Function() session.Form.energielogger.SelectedIndex))
            Run(Sub()
                    ' These two clicks disconnect and then reconnect. After that, the next line's
                    ' kind picks the tab again, here index 1 for the environment view.
                    session.Form.verbinden.PerformClick()
                    session.Form.verbinden.PerformClick()
                End Sub)
            session.Send("Licht:6")
            Assert.True(session.Holds(Function(f) f.energielogger.SelectedIndex = 1))
        End Using
    End Sub

    <Fact>
    Public Sub Raw_traffic_is_shown_while_Stop_is_shown_and_Clear_empties_it()
        Using session As New Session()
            Run(Sub() session.Form.energielogger.SelectedIndex = 5)
            session.Send("erste Zeile")
            Assert.True(session.Holds(Function(f) f.kommunikation_feld.Text.Contains("erste Zeile")))
            ' Button4 pauses the raw view: its text turns to "Start", and lines received meanwhile
            ' are not shown.
            Run(Sub() session.Form.Button4.PerformClick())
            Assert.Equal("Start", Run(Function() session.Form.Button4.Text))
            ' The time line follows the paused one, so once the time appears, the paused line has
            ' been read and could have been shown.
            session.Send("zweite Zeile", "@T:1700000000")
            Assert.True(session.Holds(Function(f) f.zeit.Text = Stamp))
            Assert.DoesNotContain("zweite Zeile", Run(Function() session.Form.kommunikation_feld.Text))
            Run(Sub()
                    session.Form.Button4.PerformClick()
                    Assert.Equal("Stop", session.Form.Button4.Text)
                    session.Form.Button5.PerformClick()
                    Assert.Equal("", session.Form.kommunikation_feld.Text)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Speichern_asks_for_interval_and_logger_then_sends_name_and_interval()
        Using session As New Session()
            Dim click As Action = Sub() session.Form.speichern.PerformClick()
            ' The "!config" checked below must be the first line received, so neither refusal may
            ' send anything.
            Assert.Equal("Loggerinterval: Loggerinterval nicht ausgewählt", Answer(click))
            Run(Sub()
                    session.Form.interval_box.SelectedItem = "15"
                    session.Form.bezeichnung_text.Text = "Keller"
                End Sub)
            ' With an interval chosen but logger still 0, the click only reports that data are
            ' loading.
            Assert.Equal("Logger: Daten werden geladen", Answer(click))
            session.Send("Sensor 1:20")
            Assert.True(session.Holds(Function(f) f.logger = 3))
            Run(click)
            ' Received skips the empty lines between the program's writes, so these are the first
            ' three non-empty lines: the command, then the name, then the interval.
            Assert.Equal({"!config", "bez=Keller", "interval=15"}, {session.Received(), session.Received(), session.Received()})
        End Using
    End Sub

    <Fact>
    Public Sub Speichern_on_a_meter_needs_a_Zaehlertyp_and_sends_the_full_block_after_SW1()
        Using session As New Session()
            Dim click As Action = Sub() session.Form.speichern.PerformClick()
            session.Send("@Send")
            Assert.True(session.Holds(Function(f) f.logger = 1))
            Run(Sub()
                    session.Form.interval_box.SelectedItem = "30"
                    session.Form.bezeichnung_text.Text = "Zaehler"
                End Sub)
            ' For a meter (logger 1), saving also needs a meter type to be chosen.
            Assert.Equal("Zählertyp: Zählertyp nicht ausgewählt", Answer(click))
            Run(Sub()
                    ' Type index 2 is the preset with OC1 "1.8.1(" and OC2 "1.8.2(", and both
                    ' values reappear in the block sent below.
                    session.Form.zaehlertyp.SelectedIndex = 2
                    click()
                End Sub)
            ' The button keeps showing "Warten..." until the logger's "@SW1" line arrives.
            Assert.Equal("Warten...", Run(Function() session.Form.speichern.Text))
            ' Passing the send through Answer runs it on the UI thread and then answers the
            ' confirmation box that "@SW1" triggers.
            Assert.Equal("Information: Loggerdaten gespeichert, Akutualisierung dauert ca. 20s", Answer(Sub() session.Send("@SW1")))
            ' Seven lines arrive in a fixed order: the command, the name, a meter flag, the
            ' interval, both OC values and BC.
            Assert.Equal({"!config", "bez=Zaehler", "zaehler=1", "interval=30", "OC1=1.8.1(", "OC2=1.8.2(", "BC=1"}, Enumerable.Range(0, 7).Select(Function(i) session.Received()).ToArray())
            Assert.Equal("Speichern", Run(Function() session.Form.speichern.Text))
            Run(Sub()
                    session.Form.verbinden.PerformClick()
                    session.Form.verbinden.PerformClick()
                End Sub)
            ' After reconnecting, "@Send" before "@Bez" must mark a meter again. The name box
            ' already holds "Zaehler" from above.
            session.Send("@Send", "@Bez Zaehler")
            Assert.True(session.Holds(Function(f) f.logger = 1 And f.bezeichnung_text.Text = "Zaehler"), "a meter is not found again after reconnecting")
        End Using
    End Sub

    <Fact>
    Public Sub Auslesen_gathers_the_rows_with_their_dates_under_the_header_and_saves_them()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "logger-tests-auslesen.csv")
        ' Deleting the file first stops a copy left from an earlier run from passing the checks
        ' made after the session.
        IO.File.Delete(path)
        Using session As New Session()
            session.Send("Sensor 1:20")
            Assert.True(session.Holds(Function(f) f.logger = 3))
            Run(Sub() session.Form.auslesen.PerformClick())
            Assert.Equal("!read", session.Received())
            ' The read button stays disabled until the "@><end" marker arrives.
            Assert.False(Run(Function() session.Form.auslesen.Enabled))
            ' Both lines are sent from the UI thread, and the end marker must open the save
            ' dialog, which is then given the temp path.
            SaveAs(Sub() session.Send("@>1700000000;20;21;22;23;24", "@><end"), path)
            Assert.True(Run(Function() session.Form.auslesen.Enabled))
        End Using
        Dim lines = IO.File.ReadAllLines(path)
        Assert.Equal("Datum;Sensor1;Sensor2;Sensor3;Sensor4;Sensor5", lines(0))
        ' The record's 1700000000 becomes Stamp, and the five readings follow unchanged under the
        ' temperature logger's header.
        Assert.Equal(Stamp & ";20;21;22;23;24", lines(1))
    End Sub

    <Fact>
    Public Sub Loeschen_asks_with_No_as_default_and_sends_clear_on_Yes()
        Using session As New Session()
            Dim click As Action = Sub() session.Form.loeschen.PerformClick()
            ' Opens leaves the confirmation box open. Its second button, No, must be the default,
            ' and the next Answer, which has no work, replies to that same box.
            Assert.Equal(MessageBoxDefaultButton.Button2, Field(Opens(click), "msgbox_default"))
            Assert.Equal("Löschen: Loggerdaten löschen?", Answer(Nothing, "No"))
            Assert.Equal("Löschen: Loggerdaten löschen?", Answer(click, "Yes"))
            Assert.Equal("Löschen: Daten gelöscht!!", Answer(Nothing))
            ' The time sync adds a known marker line. Receiving "!clear" and then "!time" shows
            ' that No sent nothing and Yes sent one clear.
            Run(Sub() session.Form.ZeitSynchronisierenToolStripMenuItem.PerformClick())
            Assert.Equal("!clear", session.Received())
            Assert.StartsWith("!time ", session.Received())
        End Using
    End Sub

    <Fact>
    Public Sub Zeit_synchronisieren_sends_the_local_seconds_since_1970()
        Using session As New Session()
            Run(Sub() session.Form.ZeitSynchronisierenToolStripMenuItem.PerformClick())
            Dim sent = session.Received()
            Assert.StartsWith("!time ", sent)
            Dim seconds = Double.Parse(sent.Substring(6))
            ' The sent value must lie within the ten seconds before the test's own later reading
            ' of local time since the start of 1970, taken with no time-zone shift.
            Assert.InRange(seconds - (Date.Now - New Date(1970, 1, 1)).TotalSeconds, -10, 0)
        End Using
    End Sub

    <Fact>
    Public Sub Export_saves_the_meter_data_as_text()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "logger-tests-export.txt")
        IO.File.Delete(path)
        Using session As New Session()
            ' The meter line is waited for in the meter text before Button1 exports it through the
            ' save dialog.
            session.Send("->1.8.1(000042.0*kWh)")
            Assert.True(session.Holds(Function(f) f.zahlerdata.Text.Contains("000042.0")))
            SaveAs(Sub() session.Form.Button1.PerformClick(), path)
        End Using
        ' The file is read after the session is disposed, and it must contain the meter line as it
        ' was received.
        Assert.Contains("->1.8.1(000042.0*kWh)", IO.File.ReadAllText(path))
    End Sub

End Class
