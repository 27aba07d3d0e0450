''' <summary>
''' Runs the program's forms on one UI thread for all tests, as Application.Run does, and joins
''' them to a socat pseudo-terminal pair: the program's end is linked at PortName, where
''' Form1_Load lists it, and the tests play the logger at the other end.
''' </summary>
Friend Module Harness
    Friend Const PortName As String = "/dev/ttyUSBtest"
    Friend Const DeviceName As String = "/tmp/logger-tests-device"
    Private marshal As Control

    Private Sub Start()
        If marshal IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim ui As New Thread(Sub()
                                 marshal = New Control()
                                 marshal.CreateControl()
                                 ready.Set()
                                 Application.Run()
                             End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ready.WaitOne()
    End Sub

    Friend Function Run(Of T)(ByVal work As Func(Of T)) As T
        Start()
        Return CType(marshal.Invoke(work), T)
    End Function

    Friend Sub Run(ByVal work As Action)
        Start()
        marshal.Invoke(work)
    End Sub

    ''' <summary>Asks the UI thread until the condition holds, for ten seconds at most.</summary>
    Friend Function Until(ByVal condition As Func(Of Boolean)) As Boolean
        For i As Integer = 1 To 200
            If Run(condition) Then Return True
            Thread.Sleep(50)
        Next
        Return False
    End Function

    ''' <summary>Does the work, if any, which opens a modal dialog, and returns that dialog once it is open.</summary>
    Friend Function Opens(ByVal work As Action) As Form
        Start()
        If work IsNot Nothing Then marshal.BeginInvoke(work)
        Dim dialog As Form = Nothing
        Assert.True(Until(Function()
                              dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                              Return dialog IsNot Nothing
                          End Function), "no dialog opened")
        Return dialog
    End Function

    ''' <summary>Answers the message box that the work opens with the button named, and returns its caption and text.</summary>
    Friend Function Answer(ByVal work As Action, Optional ByVal button As String = "OK") As String
        Dim box = Opens(work)
        Dim choice As Button = Nothing
        Assert.True(Until(Function()
                              choice = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = button)
                              Return choice IsNot Nothing
                          End Function), "the message box has no button " & button)
        Dim text = Run(Function()
                           choice.PerformClick()
                           Return box.Text & ": " & CStr(Field(box, "msgbox_text"))
                       End Function)
        Assert.True(Until(Function() Not box.Visible), "the message box stayed open")
        Return text
    End Function

    ''' <summary>Reads a field of Mono's message box form, which draws its text itself.</summary>
    Friend Function Field(ByVal box As Form, ByVal name As String) As Object
        Return box.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
    End Function

    ''' <summary>Answers the save dialog that the work opens with the path given.</summary>
    Friend Sub SaveAs(ByVal work As Action, ByVal path As String)
        Dim dialog = Opens(work)
        Run(Sub()
                dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
            End Sub)
        Assert.True(Until(Function() Not dialog.Visible), "the save dialog stayed open")
    End Sub
End Module

<CollectionDefinition("Form1")>
Public NotInheritable Class Form1Collection
    Implements ICollectionFixture(Of PortPair)
End Class

''' <summary>The socat pair, started before the first test and stopped after the last.</summary>
Public NotInheritable Class PortPair
    Implements IDisposable

    Private ReadOnly socat As Process = Process.Start("socat", "pty,raw,echo=0,link=" & PortName & " pty,raw,echo=0,link=" & DeviceName)

    Public Sub New()
        Assert.True(Until(Function() IO.File.Exists(PortName) AndAlso IO.File.Exists(DeviceName)), "socat made no port")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Process.Start("kill", socat.Id.ToString()).WaitForExit()
        socat.WaitForExit()
    End Sub
End Class

''' <summary>
''' A Form1 shown as the program shows it, connected to the test port when asked, and the logger's
''' end of that port.
''' </summary>
Friend NotInheritable Class Session
    Implements IDisposable

    Friend ReadOnly Form As Form1
    Friend ReadOnly Device As New IO.Ports.SerialPort(DeviceName) With {.ReadTimeout = 5000}

    Friend Sub New(Optional ByVal connect As Boolean = True)
        Form = Run(Function()
                       Dim shown As New Form1()
                       shown.Show()
                       Return shown
                   End Function)
        Device.Open()
        Device.DiscardInBuffer()
        If connect Then
            Run(Sub()
                    Form.serialbox.SelectedItem = PortName
                    Form.verbinden.PerformClick()
                End Sub)
            Assert.Equal("Verbunden", Run(Function() Form.verbinden.Text))
        End If
    End Sub

    ''' <summary>Sends the logger's lines, each ended in CR LF.</summary>
    Friend Sub Send(ByVal ParamArray lines() As String)
        For Each line In lines
            Device.Write(line & vbCrLf)
        Next
    End Sub

    ''' <summary>Reads the next line that the program sent, without its line ends; WriteLine's own LF after a CR LF leaves empty lines, which are passed over.</summary>
    Friend Function Received() As String
        Do
            Received = Device.ReadLine().Trim()
        Loop While Received = ""
    End Function

    Friend Function Holds(ByVal condition As Func(Of Form1, Boolean)) As Boolean
        Return Until(Function() condition(Form))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                If Form.verbinden.Text = "Verbunden" Then Form.verbinden.PerformClick()
                Form.Close()
            End Sub)
        Device.Close()
    End Sub
End Class
