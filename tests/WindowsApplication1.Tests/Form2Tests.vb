' Each test shows a Form2 as the program does and drives its log through the events that the
' acAPI stand-in raises, so the form's own Load and Handles clauses carry every job.
Public Class Form2Tests
    Implements IDisposable

    Private ReadOnly form As New WindowsApplication1.Form2
    Private ReadOnly d As Date = New Date(2026, 12, 16, 8, 30, 0)

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Form2_BuildsWithItsResources_AndSetsItsApiWhenLoaded()
        Using fresh As New WindowsApplication1.Form2
            Assert.Null(fresh.acDLL)
            fresh.Show()
            Assert.NotNull(fresh.acDLL)
            Assert.Equal("Test Access Control APIs", fresh.Text)
            Assert.NotNull(fresh.Icon)
            Dim images = 0
            Dim pending As New Collections.Generic.Stack(Of Control)({fresh})
            While pending.Count > 0
                Dim c = pending.Pop()
                If TypeOf c Is Button AndAlso CType(c, Button).Image IsNot Nothing Then images += 1
                For Each child As Control In c.Controls
                    pending.Push(child)
                Next
            End While
            Assert.Equal(20, images)
        End Using
    End Sub

End Class
