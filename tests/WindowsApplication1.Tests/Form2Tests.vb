' Each test shows a Form2 as the program does and drives its log through the events that the
' acAPI stand-in raises, so the form's own Load and Handles clauses carry every job.
Public Class Form2Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a fresh instance of this class for every test, so each test gets its own form
    ''' and an empty log.
    ''' </summary>
    Private ReadOnly form As New WindowsApplication1.Form2
    Private ReadOnly d As Date = New Date(2026, 12, 16, 8, 30, 0)

    ''' <summary>
    ''' Showing the form raises Load, which assigns acDLL; without Show, form.acDLL would be Nothing
    ''' and every Raise call below would throw.
    ''' </summary>
    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Passing True searches nested containers too, so the box is found wherever the designer
    ''' placed it; indexing (0) throws if no control has that name.
    ''' </summary>
    Private Function Log() As RichTextBox
        Return CType(form.Controls.Find("RichTextBox1", True)(0), RichTextBox)
    End Function

    ''' <summary>
    ''' Removing vbCr lets every expectation use vbLf as its only line break.
    ''' </summary>
    Private Function LogText() As String
        Return Log.Text.Replace(vbCr, "")
    End Function

    ''' <summary>
    ''' Reads the color of the first occurrence of s, so s should be text written by a single
    ''' handler call and appear earlier than any repeat of it.
    ''' </summary>
    Private Function ColorOf(ByVal s As String) As Color
        Log.Select(LogText.IndexOf(s), s.Length)
        Return Log.SelectionColor
    End Function

    ''' <summary>
    ''' Setting Checked directly is enough because the handlers read DisplayUnDocumented.Checked at
    ''' the moment each event arrives.
    ''' </summary>
    Private Sub SetDisplayUnDocumented(ByVal value As Boolean)
        CType(form.Controls.Find("DisplayUnDocumented", True)(0), CheckBox).Checked = value
    End Sub

    ''' <summary>
    ''' Only date, type, cardholder and reader are set; TransactionCode stays 0 and every denial
    ''' flag False, so the line gets no code or suffix unless a test sets them.
    ''' </summary>
    Private Function Access(ByVal type As acAPI.AccessEventRecord.EventTypes) As acAPI.AccessEventRecord
        Return New acAPI.AccessEventRecord With {.EventDate = d, .EventType = type, .CardHolderName = "Ann Lee", .ReaderName = "Front"}
    End Function

    ''' <summary>
    ''' Clearing first makes the returned text hold only the line for this one event.
    ''' </summary>
    Private Function Alarm(ByVal type As acAPI.AlarmEventRecord.EventTypes, ByVal isDoor As Boolean) As String
        Log.Clear()
        form.acDLL.RaiseAlarmEvent(New acAPI.AlarmEventRecord With {.EventDate = d, .EventType = type, .InputName = "In 3", .isDoorContact = isDoor, .DoorName = "Lobby"})
        Return LogText()
    End Function

    <Fact>
    Public Sub Form2_BuildsWithItsResources_AndSetsItsApiWhenLoaded()
        Using fresh As New WindowsApplication1.Form2
            Assert.Null(fresh.acDLL)
            fresh.Show()
            Assert.NotNull(fresh.acDLL)
            Assert.Equal("Test Access Control APIs", fresh.Text)
            Assert.NotNull(fresh.Icon)
            Dim images = 0
            ' Controls holds only direct children, so a stack walks the whole tree to count every
            ' button with an image.
            Dim pending As New Collections.Generic.Stack(Of Control)({fresh})
            While pending.Count > 0
                Dim c = pending.Pop()
                If TypeOf c Is Button AndAlso CType(c, Button).Image IsNot Nothing Then images += 1
                For Each child As Control In c.Controls
                    pending.Push(child)
                Next
            End While
            Assert.Equal(20, images)
            ' The third tab is selected before the picker's text is read, so its page is showing
            ' at that point.
            CType(fresh.Controls.Find("TabControl1", True)(0), TabControl).SelectedIndex = 2
            Assert.Equal("31/12/2009 23:59", fresh.Controls.Find("dtpToDate", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AccessEvent_AppendsOneColouredLine()
        Dim rec = Access(acAPI.AccessEventRecord.EventTypes.AccessGranted)
        rec.TransactionCode = 42
        form.acDLL.RaiseAccessEvent(rec)
        ' Two spaces follow the date: the handler adds one after EventDate and the label starts
        ' with another.
        Dim line = d & "  Access Granted Ann Lee From Reader Front Transaction Code 42"
        Assert.Equal(line & vbLf, LogText)
        Assert.Equal(Color.Green, ColorOf(line))
    End Sub

    <Fact>
    Public Sub AccessEvent_LabelsAndColoursEveryType()
        ' Each row holds the type, its label with the surrounding spaces, and the expected color;
        ' the label's trailing space is what separates it from the cardholder name.
        Dim types = New Object()() {
            New Object() {acAPI.AccessEventRecord.EventTypes.AccessGranted, " Access Granted ", Color.Green},
            New Object() {acAPI.AccessEventRecord.EventTypes.AccessGrantedWithDuress, " Access Granted with Duress Code ", Color.Red},
            New Object() {acAPI.AccessEventRecord.EventTypes.AccessDenied, " Access Denied ", Color.Black},
            New Object() {acAPI.AccessEventRecord.EventTypes.AccessDeniedTooMuchTrials, " Access Denied (Too Much Trials) ", Color.Black},
            New Object() {acAPI.AccessEventRecord.EventTypes.UnkownBadge, " Unknown Badge ", Color.Blue},
            New Object() {acAPI.AccessEventRecord.EventTypes.UnkownBadgeTooMuchTrials, " Unknown Badge (Too Much Trials) ", Color.Blue},
            New Object() {acAPI.AccessEventRecord.EventTypes.NonAllocatedBadge, " Non Allocated Badge ", Color.Blue}}
        For Each t In types
            Log.Clear()
            form.acDLL.RaiseAccessEvent(Access(t(0)))
            Dim line = d & " " & t(1) & "Ann Lee From Reader Front"
            Assert.Equal(line & vbLf, LogText)
            Assert.Equal(t(2), ColorOf(line))
        Next
    End Sub

    <Fact>
    Public Sub AccessEvent_AddsEveryDenialInOrder_AndLeavesOutCodeZero()
        ' With all eleven flags set the suffixes appear in the handler's fixed order; the double
        ' spaces come from the trailing space on the door and finger suffixes, and TransactionCode
        ' 0 adds nothing.
        Dim rec = Access(acAPI.AccessEventRecord.EventTypes.AccessDenied)
        rec.Denied_AccessGroup = True : rec.Denied_APB = True : rec.Denied_EscortNotAuthorized = True
        rec.Denied_EscortTimeout = True : rec.Denied_FullorLock = True : rec.Denied_InhibitedCardholder = True
        rec.Denied_ReaderNotAllowed = True : rec.Denied_SiteCode = True : rec.Denied_Time = True
        rec.Denied_WrongFinger = True : rec.Denied_WrongKeypadCode = True
        form.acDLL.RaiseAccessEvent(rec)
        Assert.Equal(d & "  Access Denied Ann Lee From Reader Front - Access Group - Anti Pass Back" &
                     " - Escort not authorized - No escort card after 10 sec - Full / Lock / No answer from door " &
                     " - Inhibited Cardholder - Reader Not allowed - Site Code - Time - Wrong Finger  - Wrong Keypad Code" & vbLf, LogText)
    End Sub

    <Fact>
    Public Sub AlarmEvent_AppendsOneColouredLine()
        ' A delayed start on a door contact is red and names the door as left opened.
        Dim line = d & "  Start of Alarm Delayed  From Input In 3 Door Left Opened Lobby"
        Assert.Equal(line & vbLf, Alarm(acAPI.AlarmEventRecord.EventTypes.MonAlarmDelayed, True))
        Assert.Equal(Color.Red, ColorOf(line))
    End Sub

    <Fact>
    Public Sub AlarmEvent_NamesTheDoorOnlyForAStartOnADoorContact()
        ' Only a start on a door contact names the door; End Of Alarm leaves it out even when
        ' isDoorContact is True, and is black.
        Assert.Equal(d & "  Start of Alarm Immediate  From Input In 3 Door Forced Lobby" & vbLf, Alarm(acAPI.AlarmEventRecord.EventTypes.MonAlarmImmediate, True))
        Assert.Equal(d & "  Start of Alarm Immediate  From Input In 3" & vbLf, Alarm(acAPI.AlarmEventRecord.EventTypes.MonAlarmImmediate, False))
        Assert.Equal(d & "  Start of Alarm Delayed  From Input In 3" & vbLf, Alarm(acAPI.AlarmEventRecord.EventTypes.MonAlarmDelayed, False))
        Dim line = d & "  End Of Alarm  From Input In 3"
        Assert.Equal(line & vbLf, Alarm(acAPI.AlarmEventRecord.EventTypes.MonEndAlarm, True))
        Assert.Equal(Color.Black, ColorOf(line))
    End Sub

    <Fact>
    Public Sub APInotDocumented_AppendsAGrayLineWhileChecked()
        SetDisplayUnDocumented(True)
        form.acDLL.RaiseAPInotDocumented("GetZones", "<Zones/>")
        Assert.Equal("APInotDocumented  Cmd GetZones - <Zones/>" & vbLf, LogText)
        Assert.Equal(Color.Gray, ColorOf("APInotDocumented"))
    End Sub

    <Fact>
    Public Sub UncheckedBox_DropsUndocumentedCommandsAndExceptions()
        ' With the box unchecked both the undocumented-command and exception handlers drop their
        ' input, so nothing reaches the log.
        SetDisplayUnDocumented(False)
        form.acDLL.RaiseAPInotDocumented("GetZones", "<Zones/>")
        form.acDLL.RaiseExceptionHappen("StartPolling", New InvalidOperationException("Port closed"))
        Assert.Equal("", LogText)
    End Sub

    <Fact>
    Public Sub ControllerCommunication_AppendsTheTextAsReceived()
        ' Neither communication handler adds a line break, so the two texts run together while
        ' each keeps its own color.
        form.acDLL.RaiseControllerCommunicationOK("Controller 1 OK")
        form.acDLL.RaiseControllerCommunicationError("Controller 2 lost")
        Assert.Equal("Controller 1 OKController 2 lost", LogText)
        Assert.Equal(Color.Green, ColorOf("Controller 1 OK"))
        Assert.Equal(Color.Maroon, ColorOf("Controller 2 lost"))
    End Sub

    <Fact>
    Public Sub ExceptionHappen_PutsFunctionAndMessageInFront()
        SetDisplayUnDocumented(True)
        ' The exception goes through SendText, which inserts at position 0, so it lands before
        ' text appended earlier.
        form.acDLL.RaiseControllerCommunicationOK("earlier")
        form.acDLL.RaiseExceptionHappen("StartPolling", New InvalidOperationException("Port closed"))
        Assert.Equal("StartPolling - Port closed" & vbLf & "earlier", LogText)
    End Sub

    <Fact>
    Public Sub SendText_FromAnotherThread_LandsInFront()
        form.acDLL.RaiseControllerCommunicationOK("earlier")
        ' From a worker thread InvokeRequired is True, and Invoke blocks the worker until the UI
        ' thread runs the call; DoEvents pumps those messages, otherwise both threads would wait
        ' forever.
        Dim worker As New Thread(Sub() form.SendText("from a worker", Color.Navy))
        worker.Start()
        While worker.IsAlive
            Application.DoEvents()
        End While
        Assert.Equal("from a worker" & vbLf & "earlier", LogText)
    End Sub

    <Fact>
    Public Sub ClearButton_EmptiesTheLog()
        form.acDLL.RaiseControllerCommunicationOK("Controller 1 OK")
        ' PerformClick raises Click, which reaches Button1_Click and clears the box.
        CType(form.Controls.Find("Button1", True)(0), Button).PerformClick()
        Assert.Equal("", LogText)
    End Sub

End Class
