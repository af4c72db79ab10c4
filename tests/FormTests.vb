Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' The forms share one display and the tests find them by name: run one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives frmLot6 as its own Main starts it, on an STA thread of the test host.
''' </summary>
Public Class FormTests
    Private Shared failure As Exception

    ''' <summary>
    ''' Runs Main and hands its window to the script once the message loop runs; closes it after.
    ''' </summary>
    Private Shared Sub RunMain(script As Action(Of Form))
        failure = Nothing
        Dim ui As New Thread(
            Sub()
                Later(500, Sub()
                               Dim main As Form = Application.OpenForms("frmLot6")
                               Try
                                   script(main)
                               Finally
                                   main.Close()
                               End Try
                           End Sub)
                Lot6Ataru.frmLot6.Main()
            End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(TimeSpan.FromMinutes(2)), "Main did not return")
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>
    ''' Runs the action from the message pump, which the spinning loop and a modal dialog keep going.
    ''' Its exceptions are kept for RunMain: thrown here they would reach the form's own error boxes.
    ''' </summary>
    Private Shared Sub Later(milliseconds As Integer, action As Action)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = milliseconds}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   Try
                                       action()
                                   Catch ex As Exception
                                       If failure Is Nothing Then failure = ex
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function States(main As Form) As String
        Return String.Join(",", From name In {"btnStart", "btnEND", "btnPotit", "btnStop"}
                                Select main.Controls(name).Enabled)
    End Function

    <Fact>
    Public Sub StartSpinsUntilStopThenSixNumbersStandInTheirRanges()
        RunMain(Sub(main)
                    Dim lows = {1, 7, 14, 21, 27, 34}
                    Dim highs = {6, 13, 20, 26, 33, 43}
                    ' The second start shows that a stop leaves the loop ready to run again.
                    For run As Integer = 1 To 2
                        Dim during As String = Nothing
                        Later(1500, Sub()
                                        during = States(main)
                                        DirectCast(main.Controls("btnStop"), Button).PerformClick()
                                        ' The pass still runs: a start now would nest a second loop.
                                        during &= "|" & States(main)
                                    End Sub)
                        DirectCast(main.Controls("btnStart"), Button).PerformClick()
                        ' Nothing before the stop click means the loop never pumped messages.
                        Assert.Equal("False,False,False,True|False,True,True,False", during)
                        Assert.Equal("True,True,True,False", States(main))
                        For i As Integer = 0 To 5
                            Assert.InRange(CInt(main.Controls("lblNum" & (i + 1)).Text), lows(i), highs(i))
                        Next
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub PotitShowsTheInfoDialog()
        RunMain(Sub(main)
                    Dim texts As String = Nothing
                    Later(1000, Sub()
                                    Dim dialog As Form = Application.OpenForms("frmDialog001")
                                    texts = dialog.Text & "|" & String.Join("|", From name In {"lblInfo01", "lblInfo02", "lblInfo03", "lblInfo04", "Lnklbl"}
                                                                                 Select dialog.Controls(name).Text)
                                    DirectCast(dialog.Controls("btnOK"), Button).PerformClick()
                                End Sub)
                    DirectCast(main.Controls("btnPotit"), Button).PerformClick()
                    Assert.Equal("情報|ロト６当たるかも・・・？|T.Yamada|Ver 1.0.0.1|Ｅメールアドレス|author@mail.example", texts)
                End Sub)
    End Sub
End Class
