' Turns events from the acAPI.API instance into colour-coded lines in RichTextBox1, which a button
' clears. Access and alarm handlers build one line from the event record's fields, set
' SelectionColor first and append the line last. The communication handlers append their text
' unchanged, and the undocumented-command handler writes only while the DisplayUnDocumented box is
' checked. Exception reports go through SendText, which marshals itself onto the control's thread
' when needed and inserts at the top of the box rather than the end.
Partial Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so the Handles clauses below attach to whatever instance this field
    ''' holds; nothing is handled until Form2_Load assigns it.
    ''' </summary>
    Public WithEvents acDLL As acAPI.API
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        acDLL = New acAPI.API
    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        RichTextBox1.Clear()
    End Sub
    ''' <summary>
    ''' An event type not listed in the Select Case adds no label and keeps the previous
    ''' SelectionColor. For example, AccessDenied with Denied_APB and Denied_Time set and
    ''' TransactionCode 0 gives "date  Access Denied name From Reader reader - Anti Pass Back -
    ''' Time" in black.
    ''' </summary>
    Private Sub acDLL_AccessEvent(ByVal AccessRec As acAPI.AccessEventRecord) Handles acDLL.AccessEvent

        Dim txt As String = AccessRec.EventDate & " "

        Select Case AccessRec.EventType
            Case acAPI.AccessEventRecord.EventTypes.AccessGranted
                txt = txt & " Access Granted "
                RichTextBox1.SelectionColor = Color.Green
            Case acAPI.AccessEventRecord.EventTypes.AccessGrantedWithDuress
                txt = txt & " Access Granted with Duress Code "
                RichTextBox1.SelectionColor = Color.Red
            Case acAPI.AccessEventRecord.EventTypes.AccessDenied
                txt = txt & " Access Denied "
                RichTextBox1.SelectionColor = Color.Black
            Case acAPI.AccessEventRecord.EventTypes.AccessDeniedTooMuchTrials
                txt = txt & " Access Denied (Too Much Trials) "
                RichTextBox1.SelectionColor = Color.Black
            Case acAPI.AccessEventRecord.EventTypes.UnkownBadge
                txt = txt & " Unknown Badge "
                RichTextBox1.SelectionColor = Color.Blue
            Case acAPI.AccessEventRecord.EventTypes.UnkownBadgeTooMuchTrials
                txt = txt & " Unknown Badge (Too Much Trials) "
                RichTextBox1.SelectionColor = Color.Blue
            Case acAPI.AccessEventRecord.EventTypes.NonAllocatedBadge
                txt = txt & " Non Allocated Badge "
                RichTextBox1.SelectionColor = Color.Blue
        End Select

        txt = txt & AccessRec.CardHolderName & " From Reader " & AccessRec.ReaderName
        ' A code of zero or below is left out of the line.
        If AccessRec.TransactionCode > 0 Then txt = txt & " Transaction Code " & AccessRec.TransactionCode

        ' Each deny flag is tested on its own, so several reasons can follow one another in this
        ' fixed order.
        If AccessRec.Denied_AccessGroup = True Then txt = txt & " - Access Group"
        If AccessRec.Denied_APB = True Then txt = txt & " - Anti Pass Back"
        If AccessRec.Denied_EscortNotAuthorized = True Then txt = txt & " - Escort not authorized"
        If AccessRec.Denied_EscortTimeout = True Then txt = txt & " - No escort card after 10 sec"
        If AccessRec.Denied_FullorLock = True Then txt = txt & " - Full / Lock / No answer from door "
        If AccessRec.Denied_InhibitedCardholder = True Then txt = txt & " - Inhibited Cardholder"
        If AccessRec.Denied_ReaderNotAllowed = True Then txt = txt & " - Reader Not allowed"
        If AccessRec.Denied_SiteCode = True Then txt = txt & " - Site Code"
        If AccessRec.Denied_Time = True Then txt = txt & " - Time"
        If AccessRec.Denied_WrongFinger = True Then txt = txt & " - Wrong Finger "
        If AccessRec.Denied_WrongKeypadCode = True Then txt = txt & " - Wrong Keypad Code"

        RichTextBox1.AppendText(txt & vbNewLine)

    End Sub
    Private Sub acDLL_AlarmEvent(ByVal AlarmRec As acAPI.AlarmEventRecord) Handles acDLL.AlarmEvent
        Dim txt As String = AlarmRec.EventDate & " "

        Select Case AlarmRec.EventType
            Case acAPI.AlarmEventRecord.EventTypes.MonAlarmImmediate
                txt = txt & " Start of Alarm Immediate "
                RichTextBox1.SelectionColor = Color.Red
            Case acAPI.AlarmEventRecord.EventTypes.MonAlarmDelayed
                txt = txt & " Start of Alarm Delayed "
                RichTextBox1.SelectionColor = Color.Red
            Case acAPI.AlarmEventRecord.EventTypes.MonEndAlarm
                txt = txt & " End Of Alarm "
                RichTextBox1.SelectionColor = Color.Black
        End Select

        txt = txt & " From Input " & AlarmRec.InputName
        ' Door text is added only for door-contact inputs: "Door Forced" for an immediate alarm,
        ' "Door Left Opened" for a delayed one, and nothing for End Of Alarm.
        If AlarmRec.EventType = acAPI.AlarmEventRecord.EventTypes.MonAlarmImmediate Then
            If AlarmRec.isDoorContact Then
                txt = txt & " Door Forced " & AlarmRec.DoorName
            End If
        ElseIf AlarmRec.EventType = acAPI.AlarmEventRecord.EventTypes.MonAlarmDelayed Then
            If AlarmRec.isDoorContact = True Then
                txt = txt & " Door Left Opened " & AlarmRec.DoorName
            End If
        End If

        RichTextBox1.AppendText(txt & vbNewLine)

    End Sub
    ''' <summary>
    ''' Shown only while the DisplayUnDocumented box is checked; nothing is kept while it is
    ''' unchecked.
    ''' </summary>
    Private Sub acDLL_APInotDocumented(ByVal Cmd As String, ByVal ParamtersXML As String) Handles acDLL.APInotDocumented
        If DisplayUnDocumented.Checked = True Then
            RichTextBox1.SelectionColor = Color.Gray
            RichTextBox1.AppendText("APInotDocumented  Cmd " & Cmd & " - " & ParamtersXML & vbNewLine)
        End If
    End Sub
    ''' <summary>
    ''' The text is appended with no newline added, so any line break must already be in Text; the
    ''' same holds for the handler below.
    ''' </summary>
    Private Sub acDLL_ControllerCommunicationError(ByVal Text As String) Handles acDLL.ControllerCommunicationError
        RichTextBox1.SelectionColor = Color.Maroon
        RichTextBox1.AppendText(Text)
    End Sub
    Private Sub acDLL_ControllerCommunicationOK(ByVal Text As String) Handles acDLL.ControllerCommunicationOK
        RichTextBox1.SelectionColor = Color.Green
        RichTextBox1.AppendText(Text)
    End Sub
    ''' <summary>
    ''' Uses the same checkbox as the undocumented-command handler, so both kinds of message appear
    ''' or are hidden together.
    ''' </summary>
    Private Sub acDLL_ExceptionHappen(ByVal FunctionName As String, ByVal ex As Exception) Handles acDLL.ExceptionHappen
        If DisplayUnDocumented.Checked Then
            SendText(FunctionName & " - " & ex.Message, Color.DarkRed)
        End If
    End Sub

    Delegate Sub SetTextCallback(ByVal s As String, ByVal acolor As Color)

    ''' <summary>
    ''' When called from a thread other than the control's, it calls itself again through Invoke,
    ''' which waits until the UI thread has run the else branch. That branch inserts at position 0,
    ''' so these messages appear newest-first at the top, while the other handlers add to the
    ''' bottom. Moving the caret back to the end afterwards keeps the later SelectionColor and
    ''' AppendText calls working at the end of the text.
    ''' </summary>
    Public Sub SendText(ByVal s As String, ByVal acolor As Color)
        If RichTextBox1.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SendText)
            Me.Invoke(d, s, acolor)
        Else
            RichTextBox1.Select(0, 0)
            RichTextBox1.SelectionColor = acolor
            RichTextBox1.SelectedText = s & vbNewLine
            RichTextBox1.Select(RichTextBox1.TextLength, 0)
        End If
    End Sub
End Class
