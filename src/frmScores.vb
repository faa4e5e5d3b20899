Option Strict On
Public Class frmScores
    Private Sub frmScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Inning As Integer
        ' Upper bounds, so indexes run 0-2 and 0-9; row 0 and column 0 stay zero and are never
        ' read.
        Dim Score(2, 9) As Integer
        Dim Runs As Integer

        ' Create a 3x10 array containing the numeric score by team 
        ' for each inning.

        ' Columns: 1-9 = Innings
        ' Rows: Row 1 = Visitor, Row 2 = Home

        Score(1, 1) = 2     ' Initialize the score for the Visitor
        Score(1, 2) = 0
        Score(1, 3) = 1
        Score(1, 4) = 0
        Score(1, 5) = 2
        Score(1, 6) = 1
        Score(1, 7) = 0
        Score(1, 8) = 0
        Score(1, 9) = 4

        Score(2, 1) = 0     ' Initialize the score for the Home Team
        Score(2, 2) = 2
        Score(2, 3) = 2
        Score(2, 4) = 1
        Score(2, 5) = 0
        Score(2, 6) = 1
        Score(2, 7) = 0
        Score(2, 8) = 1
        Score(2, 9) = 1

        ' Simply fill out the scorecard by reading values from the array
        V1.Text = CStr(Score(1, 1))
        V2.Text = CStr(Score(1, 2))
        V3.Text = CStr(Score(1, 3))
        V4.Text = CStr(Score(1, 4))
        V5.Text = CStr(Score(1, 5))
        V6.Text = CStr(Score(1, 6))
        V7.Text = CStr(Score(1, 7))
        V8.Text = CStr(Score(1, 8))
        V9.Text = CStr(Score(1, 9))

        H1.Text = CStr(Score(2, 1))
        H2.Text = CStr(Score(2, 2))
        H3.Text = CStr(Score(2, 3))
        H4.Text = CStr(Score(2, 4))
        H5.Text = CStr(Score(2, 5))
        H6.Text = CStr(Score(2, 6))
        H7.Text = CStr(Score(2, 7))
        H8.Text = CStr(Score(2, 8))
        H9.Text = CStr(Score(2, 9))

        ' Now add up the runs

        Runs = 0
        For Inning = 1 To 9
            Runs = Runs + Score(1, Inning) ' Visitor
        Next Inning
        ' Visitor total: 2+0+1+0+2+1+0+0+4 = 10.
        VRuns.Text = CStr(Runs)

        ' Reset is required, or the home total would start from the visitor's 10 and show 18.
        Runs = 0
        For Inning = 1 To 9
            Runs = Runs + Score(2, Inning) ' Home
        Next Inning
        ' Home total: 0+2+2+1+0+1+0+1+1 = 8.
        HRuns.Text = CStr(Runs)

    End Sub

    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        ' The form sets ControlBox to False, so this button is its only on-screen way to close.
        Me.Close()
    End Sub
End Class
