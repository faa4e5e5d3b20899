Imports System.Windows.Forms
Imports Xunit

Public Class frmScoresTests
    ''' <summary>
    ''' Builds the nine inning cells and then the Runs cell into one space-joined string; a missing
    ''' control name would throw on reading Text.
    ''' </summary>
    Private Shared Function Board(form As frmScores, prefix As String) As String
        Dim cells(9) As String
        For Inning As Integer = 1 To 9
            cells(Inning - 1) = form.Controls(prefix & Inning).Text
        Next
        cells(9) = form.Controls(prefix & "Runs").Text
        Return String.Join(" ", cells)
    End Function

    <Fact>
    Public Sub ShownFormFillsTheScoreboardAndTotals()
        Using form As New frmScores()
            form.Show()
            ' Each inning sum must equal the last cell: 2+0+1+0+2+1+0+0+4 = 10 here, and
            ' 0+2+2+1+0+1+0+1+1 = 8 below.
            Assert.Equal("2 0 1 0 2 1 0 0 4 10", Board(form, "V"))
            Assert.Equal("0 2 2 1 0 1 0 1 1 8", Board(form, "H"))
        End Using
    End Sub

    <Fact>
    Public Sub ExitButtonClosesTheForm()
        Using form As New frmScores()
            Dim closed As Boolean = False
            ' FormClosed fires only on an actual close, so the flag shows the button closed the
            ' form.
            AddHandler form.FormClosed, Sub() closed = True
            form.Show()
            CType(form.Controls("btnEnd"), Button).PerformClick()
            Assert.True(closed)
        End Using
    End Sub
End Class
