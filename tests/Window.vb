Imports System.Reflection
Imports TellaLix.DemoBoards.DC2464A

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the window as the program does, on the board stand-in's shipped registers, and acts on it
''' the way a user does. The poll timer is stopped so that each poll happens when a test asks.
''' </summary>
Public Class Window
    Implements IDisposable

    ''' <summary>
    ''' The program's own folder. The settings file and the board register file are both looked up
    ''' beside it.
    ''' </summary>
    Public Shared ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(D3351).Assembly.Location)
    Public Shared ReadOnly SettingsFile As String = IO.Path.Combine(Folder, "DC2464.ini")
    Public Form As D3351

    Public Sub New(Optional ByVal keepSettings As Boolean = False)
        ' Deleting the settings gives each window default settings unless a test asks to keep
        ' them.
        If Not keepSettings Then IO.File.Delete(SettingsFile)
        ' Clearing before loading keeps registers written by an earlier test out of this one.
        ' Tests run one at a time because this table is shared.
        FTDIinterface.Registers.Clear()
        FTDIinterface.Load(IO.Path.Combine(Folder, "DC2464A_board.txt"))
        FTDIinterface.Gpio = 0
        Open()
    End Sub

    Public Sub Open()
        Form = New D3351()
        Form.Show()
        ' Stopped right after Show so no tick runs on its own. The single Poll then fills the
        ' window from the loaded registers.
        Field(Of Timer)("Timer1").Stop()
        Poll()
    End Sub

    Public Sub Reopen()
        ' Keeps the register table and the settings file, so a test can check what a restart
        ' carries over.
        Dispose()
        Open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
    End Sub

    ''' <summary>One tick of the poll timer.</summary>
    Public Sub Poll()
        Invoke("Timer1_Tick", Form, EventArgs.Empty)
    End Sub

    Public Shared Property Reg(ByVal command As Integer) As UShort
        Get
            Dim value As UShort
            ' The key is address 9 times 256 plus the command, so command &H24 gives 2340. An
            ' unset register reads as 0 because TryGetValue leaves value at its default.
            FTDIinterface.Registers.TryGetValue(9 * 256 + command, value)
            Return value
        End Get
        Set(ByVal value As UShort)
            FTDIinterface.Registers(9 * 256 + command) = value
        End Set
    End Property

    Public Function Box(ByVal name As String) As TextBox
        Return Ctl(Of TextBox)(name)
    End Function

    Public Function Check(ByVal name As String) As CheckBox
        Return Ctl(Of CheckBox)(name)
    End Function

    Public Function Ctl(Of T As Control)(ByVal name As String) As T
        ' Find searches nested containers too. A missing name throws because an empty array has no
        ' index 0, and a control of the wrong type fails the cast.
        Return DirectCast(Form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>A field of the form; a WithEvents field is a property.</summary>
    Public Function Field(Of T)(ByVal name As String) As T
        Const all As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        ' A property is checked before a field. If neither exists, GetField returns Nothing and
        ' the call throws.
        Dim handled As PropertyInfo = GetType(D3351).GetProperty(name, all)
        If handled IsNot Nothing Then Return DirectCast(handled.GetValue(Form), T)
        Return DirectCast(GetType(D3351).GetField(name, all).GetValue(Form), T)
    End Function

    Public Function Invoke(ByVal method As String, ParamArray args As Object()) As Object
        ' Reaches private methods as well. The result is the method's return value boxed, or
        ' Nothing for a Sub.
        Return GetType(D3351).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(Form, args)
    End Function

    Public Sub Click(ByVal name As String)
        ' Calls OnClick directly, which raises Click to the form's handlers without any mouse
        ' input.
        Raise(Form.Controls.Find(name, True)(0), "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Types text into a box and presses Enter.</summary>
    Public Sub Enter(ByVal name As String, ByVal text As String)
        Box(name).Text = text
        ' OnKeyDown raises KeyDown with Enter, the same path a user's key press takes into the
        ' form's handler.
        Raise(Box(name), "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Types text into a box and leaves it.</summary>
    Public Sub Leave(ByVal name As String, ByVal text As String)
        Box(name).Text = text
        Raise(Box(name), "OnLostFocus", EventArgs.Empty)
    End Sub

    Public Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' Looked up on Control, so the protected On methods resolve for any control type passed
        ' in.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Public Function Logged(ByVal text As String) As Boolean
        For Each item As Object In Ctl(Of ListBox)("Event_Log_ListBox").Items
            ' Matches a substring, so a test can check part of a log line.
            If item.ToString().Contains(text) Then Return True
        Next
        Return False
    End Function

    ''' <summary>Runs the action and answers each message box it shows with OK; returns their count.</summary>
    Public Shared Function AnswerMessages(ByVal action As Action) As Integer
        Dim count As Integer
        ' A Windows Forms timer ticks only while a message loop runs, such as one that runs while
        ' the action is still waiting.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    ' Each tick closes at most one form other than the main window
                                    ' and counts it, so several in a row are answered one per
                                    ' tick.
                                    For Each open As Form In Application.OpenForms
                                        If Not TypeOf open Is D3351 Then
                                            count += 1
                                            open.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        action()
        ' Stopped before disposal so no tick changes the count after it is returned.
        closer.Stop()
        closer.Dispose()
        Return count
    End Function

End Class
