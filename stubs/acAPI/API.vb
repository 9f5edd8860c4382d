' Stand-in for the vendor's access-control API library, which talks to the door controllers and
' can't be had here. It holds only what the program uses: the API's six events, the two event
' records, and one public method per event that raises it with the arguments given, in place of
' the controllers.

Public Class API

    Public Event AccessEvent(ByVal AccessRec As AccessEventRecord)
    Public Event AlarmEvent(ByVal AlarmRec As AlarmEventRecord)
    Public Event APInotDocumented(ByVal Cmd As String, ByVal ParamtersXML As String)
    Public Event ControllerCommunicationError(ByVal Text As String)
    Public Event ControllerCommunicationOK(ByVal Text As String)
    Public Event ExceptionHappen(ByVal FunctionName As String, ByVal ex As Exception)

    Public Sub RaiseAccessEvent(ByVal AccessRec As AccessEventRecord)
        RaiseEvent AccessEvent(AccessRec)
    End Sub

    Public Sub RaiseAlarmEvent(ByVal AlarmRec As AlarmEventRecord)
        RaiseEvent AlarmEvent(AlarmRec)
    End Sub

    Public Sub RaiseAPInotDocumented(ByVal Cmd As String, ByVal ParamtersXML As String)
        RaiseEvent APInotDocumented(Cmd, ParamtersXML)
    End Sub

    Public Sub RaiseControllerCommunicationError(ByVal Text As String)
        RaiseEvent ControllerCommunicationError(Text)
    End Sub

    Public Sub RaiseControllerCommunicationOK(ByVal Text As String)
        RaiseEvent ControllerCommunicationOK(Text)
    End Sub

    Public Sub RaiseExceptionHappen(ByVal FunctionName As String, ByVal ex As Exception)
        RaiseEvent ExceptionHappen(FunctionName, ex)
    End Sub

End Class

Public Class AccessEventRecord

    Public Enum EventTypes
        AccessGranted
        AccessGrantedWithDuress
        AccessDenied
        AccessDeniedTooMuchTrials
        UnkownBadge
        UnkownBadgeTooMuchTrials
        NonAllocatedBadge
    End Enum

    Public EventDate As Date
    Public EventType As EventTypes
    Public CardHolderName As String
    Public ReaderName As String
    Public TransactionCode As Integer
    Public Denied_AccessGroup As Boolean
    Public Denied_APB As Boolean
    Public Denied_EscortNotAuthorized As Boolean
    Public Denied_EscortTimeout As Boolean
    Public Denied_FullorLock As Boolean
    Public Denied_InhibitedCardholder As Boolean
    Public Denied_ReaderNotAllowed As Boolean
    Public Denied_SiteCode As Boolean
    Public Denied_Time As Boolean
    Public Denied_WrongFinger As Boolean
    Public Denied_WrongKeypadCode As Boolean

End Class

Public Class AlarmEventRecord

    Public Enum EventTypes
        MonAlarmImmediate
        MonAlarmDelayed
        MonEndAlarm
    End Enum

    Public EventDate As Date
    Public EventType As EventTypes
    Public InputName As String
    Public isDoorContact As Boolean
    Public DoorName As String

End Class
