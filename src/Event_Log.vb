Imports System.IO

Public Class Event_Log
#Region "Private Variables"

    Const LISTBOX_LIMIT As Integer = 100
    ''' <summary>
    ''' The filename where the log data is stored.
    ''' </summary>
    Private filename As String

    ''' <summary>
    ''' The listbox where the log data is displayed.  
    ''' </summary>
    Private WithEvents listbox As ListBox

    ''' <summary>
    ''' The button that is clicked to clear the log data.
    ''' </summary>
    Private WithEvents clear_button As Button

    ''' <summary>
    ''' The checkbox that when checked indicates that the log should be cleared on launch.
    ''' </summary>
    Private WithEvents clear_checkbox As CheckBox

    ''' <summary>
    ''' The number of records logged for each event code.
    ''' </summary>
    Private Event_Code_Count(Event_Code.Num_Event_Codes - 1) As Integer

#End Region

#Region "Enums"
    Enum Event_Code
        None                        ' Can be used when not set
        Test
        Event_Log_File              ' How event log files openings and creations are logged.
        Clear_Log_On_Launch         ' The clear log on launch has been checked.  This is never shown in the log due to
        ' Reloading causing this to always be set as the last record in the file.
        Maintain_Log_On_Launch      ' The clear log on launch has been unchecked.
        Message                     ' An arbitrary message.  Basically used to report internal program actions.
        Exception                   ' An internal code exception
        WinUSB_StartDeviceError
        USB_No_Reply
        OBDEREN3335_Comm_Error          ' Data read from the EEPROM was corrupted.
        SMBus_Activity              ' A read or write on the SMBus.
        ''' <summary>
        ''' This sizes Event_Code_Count, which is indexed by each code's value.
        ''' </summary>
        Num_Event_Codes             ' This must stay as the last enumeration.
    End Enum ' event_code
#End Region

#Region "Records"
    ''' <summary>
    ''' Used to contain the log record.
    ''' </summary>
    Private Class Record
        Public DateTime As DateTime
        Public Event_Code As Event_Code
        Public ListBox_Text As String      ' If empty, nothing is put in the listbox
        Public FileOnly_Text As String     ' Used principally for a stack trace report
        Public Reload_Flag As Boolean

#Region "File Read/Write Helpers"
        ''' <summary>
        ''' A text field containing this character would shift the fields when the line is split on
        ''' reload.
        ''' </summary>
        Const DATA_DELIMITER As String = "∟"
        Const NUM_DATA_FIELDS As Integer = 5
#End Region

        Public Sub New(Optional ByVal event_code As Event_Code = Event_Code.None, _
                       Optional ByVal listbox_text As String = "", _
                       Optional ByVal fileonly_text As String = "", _
                       Optional ByVal reload_flag As Boolean = True)
            DateTime = Date.Now
            Me.Event_Code = event_code
            Me.ListBox_Text = listbox_text
            Me.FileOnly_Text = fileonly_text
            Me.Reload_Flag = reload_flag
        End Sub

        Function Get_ListBox_String() As String
            Dim S As String
            S = (Me.DateTime) & ": "
            S &= Me.ListBox_Text
            Return (S)
        End Function

#Region "File String Conversion Functions"
        Function Get_File_String() As String
            Dim S As String

            ' Example of what is being composed:
            ' Date Is String ∟ Event_Code Name Is String ∟ Listbox_Text Is String ∟ FileOnly_Text  Is String ∟ Reload_Flag Is String ∟
            ' 1/31/2014 4:50:20 PM∟ClearLogOnLaunch ∟Event Log Will Be Cleared on Launch∟∟True∟
            ' 1/31/2014 4:50:20 PM∟ExceptionReport ∟Message∟ This is a stack trace. ∟True∟
            S = Date.Now() & DATA_DELIMITER
            ' The event code is stored by name, so reordering the enum keeps old files readable
            ' but renaming a member makes Enum.Parse throw on reload.
            S &= [Enum].GetName(GetType(Event_Code), Event_Code) & DATA_DELIMITER
            S &= ListBox_Text & DATA_DELIMITER
            S &= FileOnly_Text & DATA_DELIMITER
            S &= Reload_Flag.ToString() & DATA_DELIMITER
            Return (S)
        End Function

        Sub Set_File_String(ByVal file_string As String)
            Dim splitted() As String
            splitted = file_string.Split(DATA_DELIMITER)
            ' Each field ends with the delimiter, so a full line splits into six parts. A shorter
            ' line leaves the record as constructed.
            If splitted.Length >= NUM_DATA_FIELDS Then
                DateTime = Date.Parse(splitted(0))
                Event_Code = [Enum].Parse(GetType(Event_Code), splitted(1))
                ListBox_Text = splitted(2)
                FileOnly_Text = splitted(3)
                ' The text "True" or "False" is converted implicitly. Any other text throws.
                Reload_Flag = splitted(4)
            End If
        End Sub

#End Region

    End Class 'Record

#End Region

#Region "Control Setup and Use"
    ''' <summary>
    ''' LISTBOX IMPLEMENTATION
    ''' 1. Instantiate an event_log between the InitializeComponent() and Form1_Load() methods.
    ''' 2. Implement clear_checkbox and clear_button to call the appropriate methods in the event_log.
    ''' example:
    '''  Event_Log_1 = New Event_Log("Event_Log.txt", event_list, clear_log_button, clear_log_cb)
    ''' 
    ''' LOGGING IMPLEMENTATION
    ''' To log additional events, add the following code (at any location):
    ''' Event_Log_1.add(Event_Code.Test, "log test 1", "Testing the log Event_Code 1")
    ''' or
    ''' Event_Log_1.add(Event_Code.Test, "log test 2")
    ''' </summary>


    ''' <summary>
    ''' Constructor for the event log
    ''' </summary>
    ''' <param name="filename">The name of the file to be used to store the log data.</param>
    ''' <param name="listbox">The listbox in the applicaiton where the log data is displayed.</param>
    ''' <param name="clear_button">The button in the application that is used to clear the log.</param>
    ''' <param name="clear_checkbox">The checkbox that indicates that when the log is opened, the log should be cleared.</param>
    Sub New(ByVal filename As String, _
            ByVal listbox As ListBox, _
            ByVal clear_button As Button, _
            ByVal clear_checkbox As CheckBox)
        Me.listbox = listbox
        Me.clear_button = clear_button
        Me.clear_checkbox = clear_checkbox
        Dim fsr As StreamReader = Nothing
        For i As Integer = 0 To Event_Code.Num_Event_Codes - 1
            Event_Code_Count(i) = 0
        Next
        Try
            Me.filename = filename
            If My.Computer.FileSystem.FileExists(filename) Then

                'If the file exists, read it and parse the records to the listbox.
                fsr = New StreamReader(filename)

                ' Check if new file
                If fsr.EndOfStream Then
                    ' An existing but empty file is logged as created rather than opened.
                    fsr.Close()
                    add_record(New Record(Event_Code.Event_Log_File, "Event File Created at " + Me.filename, "", False))
                Else
                    While Not fsr.EndOfStream
                        Dim record As New Record(Event_Code.None)
                        record.Set_File_String(fsr.ReadLine())

                        ' When reloading, the record that indicates the current state of the clear log on 
                        ' launch state is added, but remove it's listbox string so it's not displayed.
                        ' Also, it must be the first record listed so when it's reloaded and set, it will
                        'be set again.

                        RemoveHandler clear_checkbox.CheckedChanged, AddressOf clear_checkbox_checkedchanged
                        ' The handler is detached around these assignments so restoring the
                        ' checkbox from the file does not append another Clear or Maintain record.
                        ' The last such record in the file decides the state.
                        If record.Event_Code = Event_Code.Clear_Log_On_Launch Then
                            ' not displayed
                            clear_checkbox.Checked = True
                        ElseIf record.Event_Code = Event_Code.Maintain_Log_On_Launch Then
                            clear_checkbox.Checked = False
                        End If
                        AddHandler clear_checkbox.CheckedChanged, AddressOf clear_checkbox_checkedchanged

                        ' Records created by this class pass False, so only records built with the
                        ' default flag are shown again after a reload.
                        If record.Reload_Flag AndAlso record.ListBox_Text <> "" Then
                            Me.listbox.Items.Add(record.Get_ListBox_String())
                            ' The list keeps only the newest 100 entries. For example, adding the
                            ' 101st removes item 0.
                            If listbox.Items.Count > LISTBOX_LIMIT Then Me.listbox.Items.RemoveAt(0)
                        End If

                    End While

                    fsr.Close()
                    fsr.Close()
                    ' This is appended after reading, so it is not re-read during this load.
                    add_record(New Record(Event_Code.Event_Log_File, "Event File Opened at " + Me.filename, "", False))
                End If
                Me.listbox.TopIndex = Me.listbox.Items.Count - 1
            Else
                'If it doesn't exist, create it.
                Try

                    ' A new file starts with one blank line.
                    Dim myWriter As New StreamWriter(filename)
                    myWriter.WriteLine()
                    myWriter.Close()
                    add_record(New Record(Event_Code.Event_Log_File, "Event File Created at " + Me.filename, "", False))
                Catch e As Exception

                    'If file can't be created, default to just using the listbox.
                    Me.filename = ""
                End Try
            End If

            ' This runs after the checkbox has been restored from the file, so the saved
            ' preference applies at this launch.
            If clear_checkbox.Checked Then Clear()

        Catch e As Exception
            ' Any failure while loading, including a line that Date.Parse or Enum.Parse rejects,
            ' ends here. Logging then goes to the listbox only, because add_record skips the file
            ' when filename is empty.
            If fsr IsNot Nothing Then fsr.Close()
            Me.filename = ""
        End Try
    End Sub 'New

    Sub Add(ByVal event_code As Event_Code, Optional ByVal listbox_text As String = "", Optional ByVal fileonly_text As String = "")
        add_record(New Record(event_code, listbox_text, fileonly_text))
    End Sub ' add

    Sub Clear()
        listbox.Items.Clear()
        If Me.filename <> "" Then
            My.Computer.FileSystem.WriteAllText(filename, "", False)
        End If
        add_record(New Record(Event_Code.Message, "Event Log Cleared", "", False))
        ' The file was just truncated, so the clear-on-launch record is written again to keep the
        ' preference for the next launch.
        If clear_checkbox.Checked Then add_record(New Record(Event_Code.Clear_Log_On_Launch, "Event Log Will Be Cleared on Launch", "", False))
    End Sub 'clear

    Private Sub add_record(ByVal record As Record)
        Dim sw As StreamWriter
        With record
            ' The event code must be below Num_Event_Codes or this index is out of range.
            Event_Code_Count(record.Event_Code) += 1
            If Me.filename <> "" Then
                ' The file is opened and closed for each record, so every entry is on disk before
                ' this returns.
                sw = File.AppendText(filename)
                sw.WriteLine(record.Get_File_String())
                sw.Flush()
                sw.Close()
            End If
            ' Records with no listbox text go only to the file.
            If record.ListBox_Text <> "" Then
                listbox.Items.Add(record.Get_ListBox_String())
                If listbox.Items.Count > LISTBOX_LIMIT Then listbox.Items.RemoveAt(0)
                listbox.TopIndex = listbox.Items.Count - 1
            End If
        End With
    End Sub 'add_record

#End Region

#Region "Event Handlers"
    Private Sub listbox_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles listbox.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.C Then
            Dim sb As New System.Text.StringBuilder()
            For Each item As Object In listbox.SelectedItems
                sb.AppendLine(item.ToString)
            Next item
            ' Nothing is copied when no item is selected, so the clipboard is left unchanged and
            ' SetText never gets an empty string.
            If sb.Length > 0 Then
                Clipboard.SetText(sb.ToString)
            End If
        End If
    End Sub 'listbox_keydown

    Private Sub clear_button_click(sender As Object, e As EventArgs) Handles clear_button.Click
        Clear()
    End Sub 'clear_button_click

    ''' <summary>
    ''' Each toggle appends a record, so the newest one in the file carries the setting to the next
    ''' launch.
    ''' </summary>
    Private Sub clear_checkbox_checkedchanged(sender As Object, e As EventArgs) Handles clear_checkbox.CheckedChanged
        If clear_checkbox.Checked Then
            add_record(New Record(Event_Code.Clear_Log_On_Launch, "Event Log Will Be Cleared on Launch", "", False))
        Else
            add_record(New Record(Event_Code.Maintain_Log_On_Launch, "Event Log Will Be Maintained on Launch", "", False))
        End If
    End Sub
#End Region

End Class 'Event_Log
