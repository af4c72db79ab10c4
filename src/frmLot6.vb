''' <summary>
''' これはアタルかも知れないプログラム
''' </summary>
Public Class frmLot6
    ''' <summary>
    ''' Shared stop signal: Stop and End set it to True and Start resets it, but the loop in
    ''' StartRun1 checks it only once per full pass over all six labels.
    ''' </summary>
    Private StopFlg1 As Boolean = False

    ''' <summary>
    ''' Main
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Runs the default instance of this form as the application's main window, so its message
        ' loop lasts until that form closes or End is reached.
        System.Windows.Forms.Application.Run(My.Forms.frmLot6)
    End Sub

    ''' <summary>
    ''' ロトシー㌘
    ''' </summary>
    Private Sub StartRun1()

        ' One time-seeded generator serves the whole run, so successive draws in a run come from a
        ' single sequence.
        Dim rnd As New System.Random

        Try

            Dim intNum1 As Integer = 0

            ' The whole loop runs on the UI thread inside the Start click handler, so a Stop click
            ' is handled only during the DoEvents calls, and the current pass always finishes
            ' through lblNum6 before the loop exits.
            While (StopFlg1 = False)

                Me.Cursor = Cursors.Help
                btnStop.Cursor = Cursors.Hand

                ' Each label flickers 43 times between the counter and a random draw, and the draw
                ' written last is the value left showing.
                For i As Integer = 1 To 43
                    ' Next excludes its upper bound, so the six bands are 1–6, 7–13, 14–20, 21–26,
                    ' 27–33 and 34–43. They never overlap, which yields six distinct ascending
                    ' numbers; for example, 5, 9, 17, 22, 30 and 41.
                    intNum1 = rnd.Next(1, 7)
                    lblNum1.Text = CStr(i)
                    System.Windows.Forms.Application.DoEvents()
                    lblNum1.Text = CStr(intNum1)
                    System.Windows.Forms.Application.DoEvents()
                Next

                For i As Integer = 1 To 43
                    intNum1 = rnd.Next(7, 14)
                    lblNum2.Text = CStr(i)
                    System.Windows.Forms.Application.DoEvents()
                    lblNum2.Text = CStr(intNum1)
                    System.Windows.Forms.Application.DoEvents()
                Next

                For i As Integer = 1 To 43
                    intNum1 = rnd.Next(14, 21)
                    lblNum3.Text = CStr(i)
                    System.Windows.Forms.Application.DoEvents()
                    lblNum3.Text = CStr(intNum1)
                    System.Windows.Forms.Application.DoEvents()
                Next

                For i As Integer = 1 To 43
                    intNum1 = rnd.Next(21, 27)
                    lblNum4.Text = CStr(i)
                    System.Windows.Forms.Application.DoEvents()
                    lblNum4.Text = CStr(intNum1)
                    System.Windows.Forms.Application.DoEvents()
                Next

                For i As Integer = 1 To 43
                    intNum1 = rnd.Next(27, 34)
                    lblNum5.Text = CStr(i)
                    System.Windows.Forms.Application.DoEvents()
                    lblNum5.Text = CStr(intNum1)
                    System.Windows.Forms.Application.DoEvents()
                Next

                For i As Integer = 1 To 43
                    intNum1 = rnd.Next(34, 44)
                    lblNum6.Text = CStr(i)
                    System.Windows.Forms.Application.DoEvents()
                    lblNum6.Text = CStr(intNum1)
                    System.Windows.Forms.Application.DoEvents()
                Next

                System.Windows.Forms.Application.DoEvents()

            End While

        Catch ex As Exception
            ' Any error ends the run and is shown with its full text, after which Finally restores
            ' the cursor.
            System.Windows.Forms.MessageBox.Show(ex.ToString, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            rnd = Nothing
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' スタートクリック
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Try
            ' End and btnPotit stay disabled while the run is going; only Stop can be clicked.
            btnStart.Enabled = False
            btnEND.Enabled = False
            btnPotit.Enabled = False
            btnStop.Enabled = True

            ' Resetting the flag is required, because a previous Stop left it True and the loop
            ' would otherwise exit after one pass.
            StopFlg1 = False

            ' Returns only after stop and the end of the pass, since the loop runs inside this click
            ' handler; only then may Start be clicked again.
            StartRun1()
            btnStart.Enabled = True
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' ストップクリック
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click
        Try
            ' The loop sees this only after finishing the current pass, so the labels may keep
            ' changing briefly.
            StopFlg1 = True

            btnEND.Enabled = True
            btnPotit.Enabled = True
            btnStop.Enabled = False

            ' Lets the button state changes repaint before control returns to the running loop.
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 終了クリック
    ''' </summary>
    Private Sub btnEND_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEND.Click
        Try
            ' End halts the program at once, so no further code in the loop or its Finally block
            ' runs.
            If StopFlg1 = False Then
                StopFlg1 = True
            End If

            End
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.ToString, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPotit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPotit.Click
        Try

            ' ShowDialog blocks until the dialog closes, and passing Me makes this form its owner.
            Dim frmDialog As New frmDialog001
            frmDialog.ShowDialog(Me)

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.ToString, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
