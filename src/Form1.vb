''' <summary>
''' Refreshes date and clock labels on each timer tick; Label1 drags the form or, on double-click,
''' folds it between 22 and 204 pixels tall, and Label2 closes it.
''' </summary>
Public Class Form1


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        WeekD.Text = Now.DayOfWeek.ToString
        MonthDate.Text = Day(Now)
        MonthD.Text = MonthName(Month(Now))
        Year.Text = DateAndTime.Year(Now)
        WhatTimeIsIt.Text = TimeOfDay

    End Sub

    Private Sub Label1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDoubleClick

        ' Any height other than 22 folds the form into the strip.
        If Me.Height = 22 Then
            Me.Height = 204
        Else
            Me.Height = 22

        End If

    End Sub
    ''' <summary>
    ''' Grab point inside Label1, updated only while the left button is up.
    ''' </summary>
    Dim x, y As Single


    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Shifting by the cursor's offset keeps the grab point under it: grabbed at x=10 and
            ' moved to 15, the form shifts 5 right.
            Me.Left = Me.Left + e.X - x : Me.Top = Me.Top + e.Y - y

        Else
            x = e.X : y = e.Y

        End If

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

        Me.Close()

    End Sub

    Private Sub LinkLabel1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel1.MouseClick
        System.Diagnostics.Process.Start("http://ixmenialimited.co.uk")
    End Sub
End Class
