''' <summary>What the window does without a logger.</summary>
<Collection("Form1")>
Public Class FormTests

    ''' <summary>
    ''' Form1 runs unconnected here. The list starts with the "COM?" placeholder, which is selected,
    ''' and the socat link must appear somewhere after it, so Skip(1) keeps the placeholder out of
    ''' the search.
    ''' </summary>
    <Fact>
    Public Sub Start_opens_Energielogger_and_lists_COM_first_then_the_ports()
        Using session As New Session(connect:=False)
            Run(Sub()
                    Assert.Equal("Energielogger", session.Form.Text)
                    Assert.Equal("COM?", session.Form.serialbox.Items(0))
                    Assert.Equal(0, session.Form.serialbox.SelectedIndex)
                    Assert.Contains(PortName, session.Form.serialbox.Items.Cast(Of String)().Skip(1))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Zaehlertyp_presets_fill_OC1_OC2_and_BC()
        Using session As New Session(connect:=False)
            Dim presets = Run(Function()
                                  Dim filled As New List(Of String)
                                  ' Indices 0 to 2 of the meter type list are tried in turn, and
                                  ' each joins OC1, OC2 and BC with spaces. For example, index 2
                                  ' gives "1.8.1( 1.8.2( 1".
                                  For i As Integer = 0 To 2
                                      session.Form.zaehlertyp.SelectedIndex = i
                                      filled.Add(session.Form.Obis1RichTextBox.Text & " " & session.Form.Obis2RichTextBox.Text & " " & session.Form.BcRichTextBox.Text)
                                  Next
                                  Return filled
                              End Function)
            Assert.Equal({"8.0( 8.0( 1", "1.8.1( 1.8.1( 1", "1.8.1( 1.8.2( 1"}, presets)
        End Using
    End Sub

    <Fact>
    Public Sub Erweitert_shows_the_advanced_meter_fields()
        Using session As New Session(connect:=False)
            Run(Sub()
                    ' These seven advanced fields must all start hidden and must all become
                    ' visible after one click on Button2.
                    Dim fields As Control() = {session.Form.Obis1RichTextBox, session.Form.Obis2RichTextBox, session.Form.BcRichTextBox, session.Form.SwTextBox, session.Form.Filter1, session.Form.Filter2, session.Form.BaudTextBox}
                    Assert.All(fields, Sub(c) Assert.False(c.Visible))
                    session.Form.Button2.PerformClick()
                    Assert.All(fields, Sub(c) Assert.True(c.Visible))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Extras_and_Treiber_show_their_messages()
        Using session As New Session(connect:=False)
            ' Each menu item must open a message box. Answer clicks its OK button and returns the
            ' caption and the text, joined by a colon.
            Assert.Equal("Modem: Funktion für angeschlossenen Energielogger nicht verfügbar", Answer(Sub() session.Form.DatenModemToolStripMenuItem.PerformClick()))
            Assert.Equal("Energiechart: Energiechart nicht verbunden. Bitte manuell einloggen", Answer(Sub() session.Form.UploadEinstellungenToolStripMenuItem.PerformClick()))
            Assert.StartsWith("Treiber: Treiber können hier bezogen werden", Answer(Sub() session.Form.TreiberToolStripMenuItem.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub Info_shows_the_About_box_with_the_version()
        Using session As New Session(connect:=False)
            Dim about = Run(Function()
                                session.Form.InfoToolStripMenuItem.PerformClick()
                                ' The box is looked up in the same UI call as the click, so this
                                ' call returns only if the menu item shows the box without
                                ' blocking. Single also requires exactly one open AboutBox2.
                                Return Application.OpenForms.OfType(Of AboutBox2)().Single()
                            End Function)
            Run(Sub()
                    Assert.True(about.Visible)
                    ' The version label must carry the Form1 assembly's version, which is the
                    ' value AboutBox2 reads through My.Application.Info.
                    Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), about.VersionLabel.Text)
                    about.OKButton.PerformClick()
                End Sub)
            ' Closing a form that was not shown as a dialog disposes it, so IsDisposed is polled
            ' for up to ten seconds to confirm the OK button took effect.
            Assert.True(Until(Function() about.IsDisposed))
        End Using
    End Sub

    <Fact>
    Public Sub Beenden_closes_the_window()
        Using session As New Session(connect:=False)
            Run(Sub() session.Form.BeendenToolStripMenuItem.PerformClick())
            Assert.True(Until(Function() session.Form.IsDisposed))
        End Using
    End Sub

End Class
