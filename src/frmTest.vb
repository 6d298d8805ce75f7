''' <summary>
''' Runs a picture-memory quiz: each round takes ten images of one category from Img, shows them one
''' at a time in shuffled order on Pic1 as Timer1 ticks, then asks a question about that sequence
''' and scores the answer. MakeQuestion sets up the round in the shared fields Cat, Order, Correct
''' and GameSw. Timer1_Tick steps through Order and then switches the form to answer mode. The btn
''' handlers pass the choice through Ans to AnsProcess, which either ends the game or calls NextGame
''' to reveal the order and start another round. The picture for position n is at index (Cat - 1) *
''' 10 + Order(n) - 1, so category 3 with Order(n) = 7 gives index 26.
''' </summary>
Public Class frmTest

    ''' <summary>
    ''' Position in the shown sequence. It runs from 1 to 10 while pictures are up, and the tick
    ''' that takes it past 10 ends the showing.
    ''' </summary>
    Dim ImNo As Integer
    Dim Cat As Integer
    ''' <summary>
    ''' Order(1) to Order(10) hold a permutation of 1 to 10, giving the image shown at each
    ''' position; element 0 is never used.
    ''' </summary>
    Dim Order(10) As Integer
    Dim Correct As Integer
    Dim Ans As Integer
    Dim PicNo As Integer
    ''' <summary>
    ''' Wins and losses across rounds. They are reset only on load, by Button3 or by a replay after
    ''' clearing.
    ''' </summary>
    Dim Win As Integer
    Dim Lost As Integer
    ''' <summary>
    ''' Question type, 1 or 2. Type 1 shows the picture from position Correct and asks for that
    ''' position; type 2 shows all ten pictures and asks which one was shown at position Correct.
    ''' </summary>
    Dim GameSw As Integer

    Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" _
    (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' ImNo goes to 0 whether this stops or starts the timer, so resuming shows the sequence again
    ''' from position 1 rather than continuing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ImNo = 0
        Timer1.Enabled = Not Timer1.Enabled

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ImNo = ImNo + 1
        If ImNo > 10 Then
            Timer1.Enabled = False
            Pic1.Visible = False
            Label2.Visible = True
            ' Paints the hidden Pic1 and the visible Label2 before the two-second sleep blocks the
            ' UI thread.
            Application.DoEvents()
            System.Threading.Thread.Sleep(2000)
            Label2.Visible = False

            If GameSw = 1 Then
                ' The player answers with a position, checked in AnsProcess as Ans = Correct.
                PicNo = (Cat - 1) * 10 + Order(Correct) - 1
                Pic1.Image = Img.Images(PicNo)
                Pic1.Visible = True
                Label1.Visible = True
            Else
                ' PicB1 to PicB10 hold the category in index order, so button k stands for image
                ' k, checked as Ans = Order(Correct).
                CorrectDisp2(True)
                Label6.Text = Correct.ToString & "番目に表示されたのはどれでしょう？"
                Label6.Visible = True
            End If

            btn1.Visible = True
            btn2.Visible = True
            btn3.Visible = True
            btn4.Visible = True
            btn5.Visible = True
            btn6.Visible = True
            btn7.Visible = True
            btn8.Visible = True
            btn9.Visible = True
            btn10.Visible = True

            ' Button3 stays disabled while an answer is pending; NextGame or a replay enables it
            ' again.
            Button3.Enabled = False


            Exit Sub
        End If

        PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
        Pic1.Image = Img.Images(PicNo)

    End Sub
    ''' <summary>
    ''' True hides Pic1 and shows the PicA strip, which is filled in shown order and so reveals the
    ''' sequence; False reverses this.
    ''' </summary>
    Private Sub CorrectDisp(ByVal SW As Boolean)
        Pic1.Visible = Not SW
        PicA1.Visible = SW
        PicA2.Visible = SW
        PicA3.Visible = SW
        PicA4.Visible = SW
        PicA5.Visible = SW
        PicA6.Visible = SW
        PicA7.Visible = SW
        PicA8.Visible = SW
        PicA9.Visible = SW
        PicA10.Visible = SW
    End Sub
    Private Sub CorrectDisp2(ByVal SW As Boolean)
        Pic1.Visible = Not SW
        PicB1.Visible = SW
        PicB2.Visible = SW
        PicB3.Visible = SW
        PicB4.Visible = SW
        PicB5.Visible = SW
        PicB6.Visible = SW
        PicB7.Visible = SW
        PicB8.Visible = SW
        PicB9.Visible = SW
        PicB10.Visible = SW
    End Sub

    ''' <summary>
    ''' Pic1 shows position 1 before the timer starts, so the first tick moves to position 2. The
    ''' modal message box keeps that first picture up until it is closed.
    ''' </summary>
    Private Sub frmTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Win = 0
        Lost = 0
        LBDisp()
        MakeQuestion()
        ImNo = 1
        PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
        Pic1.Image = Img.Images(PicNo)

        MsgBox("はじめます。準備は良いですか？", MsgBoxStyle.OkOnly, "形状記憶超脳筋")

        Timer1.Enabled = True

    End Sub

    Private Sub LBDisp()
        LB.Text = Win.ToString & "勝 " & Lost.ToString & "敗"
    End Sub

    ''' <summary>
    ''' Builds a new round and resets visibility for the showing phase; callers then set ImNo and
    ''' Pic1 and start Timer1.
    ''' </summary>
    Private Sub MakeQuestion()
        Dim rand As System.Random
        Dim A As Integer, i As Integer, j As Integer
        Dim SW As Boolean

        rand = New System.Random

        ' Next excludes its upper bound, so Cat is 1 to 14 and image indices run from 0 to 139.
        Cat = rand.Next(0, 14) + 1 'Cat = Category
        ' The duplicate check below scans all ten slots, so values left from the previous round
        ' would reject every draw and the loop would never end.
        For i = 1 To 10
            Order(i) = 0
        Next i

        i = 1
        ' Draws that are already in Order are discarded and drawn again, so slot i fills only with
        ' an unused value. The loop ends once ten distinct values are placed; the last slot
        ' succeeds on one draw in ten.
        Do
            A = rand.Next(0, 10) + 1

            SW = False
            For j = 1 To 10
                If Order(j) = A Then
                    SW = True
                    Exit For
                End If
            Next j
            If SW = False Then
                Order(i) = A
                i = i + 1
                If i > 10 Then
                    Exit Do
                End If
            End If
        Loop
        Correct = rand.Next(0, 10) + 1

        ' PicA k shows the picture seen at position k; NextGame uses this strip to reveal the
        ' answer.
        PicA1.Image = Img.Images((Cat - 1) * 10 + Order(1) - 1)
        PicA2.Image = Img.Images((Cat - 1) * 10 + Order(2) - 1)
        PicA3.Image = Img.Images((Cat - 1) * 10 + Order(3) - 1)
        PicA4.Image = Img.Images((Cat - 1) * 10 + Order(4) - 1)
        PicA5.Image = Img.Images((Cat - 1) * 10 + Order(5) - 1)
        PicA6.Image = Img.Images((Cat - 1) * 10 + Order(6) - 1)
        PicA7.Image = Img.Images((Cat - 1) * 10 + Order(7) - 1)
        PicA8.Image = Img.Images((Cat - 1) * 10 + Order(8) - 1)
        PicA9.Image = Img.Images((Cat - 1) * 10 + Order(9) - 1)
        PicA10.Image = Img.Images((Cat - 1) * 10 + Order(10) - 1)

        Pic1.Visible = True
        Label1.Visible = False
        Label6.Visible = False
        PicA1.Visible = False
        PicA2.Visible = False
        PicA3.Visible = False
        PicA4.Visible = False
        PicA5.Visible = False
        PicA6.Visible = False
        PicA7.Visible = False
        PicA8.Visible = False
        PicA9.Visible = False
        PicA10.Visible = False
        btn1.Visible = False
        btn2.Visible = False
        btn3.Visible = False
        btn4.Visible = False
        btn5.Visible = False
        btn6.Visible = False
        btn7.Visible = False
        btn8.Visible = False
        btn9.Visible = False
        btn10.Visible = False

        GameSw = rand.Next(0, 2) + 1

        ' Only type 2 uses the PicB strip, loaded with indices (Cat - 1) * 10 through (Cat - 1) *
        ' 10 + 9.
        If GameSw = 2 Then
            PicB1.Image = Img.Images((Cat - 1) * 10)
            PicB2.Image = Img.Images((Cat - 1) * 10 + 1)
            PicB3.Image = Img.Images((Cat - 1) * 10 + 2)
            PicB4.Image = Img.Images((Cat - 1) * 10 + 3)
            PicB5.Image = Img.Images((Cat - 1) * 10 + 4)
            PicB6.Image = Img.Images((Cat - 1) * 10 + 5)
            PicB7.Image = Img.Images((Cat - 1) * 10 + 6)
            PicB8.Image = Img.Images((Cat - 1) * 10 + 7)
            PicB9.Image = Img.Images((Cat - 1) * 10 + 8)
            PicB10.Image = Img.Images((Cat - 1) * 10 + 9)
        End If


        ' Label5 stays hidden and holds the answer key. With Correct 4, a type 1 round gives "41",
        ' and a type 2 round with Order(4) = 7 gives "4-72".
        If GameSw = 1 Then
            Label5.Text = Correct.ToString & GameSw.ToString
        Else
            Label5.Text = Correct.ToString & "-" & Order(Correct).ToString & GameSw.ToString
        End If

        Label5.Visible = False


    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Drops the current round and starts over with the tally reset. The half-second blank Pic1
    ''' separates the old sequence from the new one.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Timer1.Enabled = False
        Pic1.Image = Nothing
        Application.DoEvents()
        System.Threading.Thread.Sleep(500)


        Win = 0
        Lost = 0
        Label3.Visible = False
        Label4.Visible = False

        MakeQuestion()
        LBDisp()
        ImNo = 1
        PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
        Pic1.Image = Img.Images(PicNo)
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Each button only sets Ans. Whether the number means a position or an image depends on
    ''' GameSw.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Ans = 1
        AnsProcess()
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Ans = 2
        AnsProcess()
    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Ans = 3
        AnsProcess()
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Ans = 4
        AnsProcess()
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Ans = 5
        AnsProcess()
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Ans = 6
        AnsProcess()
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        Ans = 7
        AnsProcess()
    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        Ans = 8
        AnsProcess()
    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        Ans = 9
        AnsProcess()
    End Sub

    Private Sub btn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10.Click
        Ans = 10
        AnsProcess()
    End Sub

    ''' <summary>
    ''' A right answer is tested for clearing the game. A wrong one plays the error sound and goes
    ''' straight to NextGame.
    ''' </summary>
    Private Sub AnsProcess()
        Dim TtlD As Double

        If GameSw = 1 Then
            If Ans = Correct Then
                Win = Win + 1
                TtlD = Win + Lost
                Label3.Visible = True
                Label1.Visible = False
                Label6.Visible = False

                ' Clearing needs at least ten wins that make up at least 80 percent of answers.
                ' For example, 10 wins and 2 losses gives 0.83 and clears, while 10 and 3 gives
                ' 0.77 and play goes on. TtlD is at least 1 because Win was just incremented.
                If Win >= 10 And (Win / TtlD) >= 0.8 Then
                    CorrectDisp(True)
                    Pic1.Image = Nothing
                    Application.DoEvents()
                    Dim snds As New System.Media.SoundPlayer(My.Resources.complete)
                    snds.Play()
                    snds.Dispose()

                    Dim result As MsgBoxResult
                    result = MsgBox("形状記憶脳筋、形状記憶超脳筋の完全制覇おめでとうございます。" & ControlChars.CrLf & _
                                    "繰り返し挑戦して脳筋を鍛えてください。" & ControlChars.CrLf & _
                                    "また、新しいゲームも順次取り揃える予定です。" & ControlChars.CrLf & _
                                    "乞うご期待！！" & ControlChars.CrLf & _
                                    "もう一度やりますか？", MsgBoxStyle.YesNo, "形状記憶超脳筋")

                    ' Yes restarts in place, hiding both strips and resetting the tally; No closes
                    ' the form.
                    If result = MsgBoxResult.Yes Then
                        CorrectDisp(False)
                        CorrectDisp2(False)
                        Application.DoEvents()
                        Win = 0
                        Lost = 0
                        LBDisp()
                        Label3.Visible = False
                        Label4.Visible = False
                        MakeQuestion()
                        ImNo = 1
                        PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
                        Pic1.Image = Img.Images(PicNo)
                        Button3.Enabled = True
                        Timer1.Enabled = True
                        Application.DoEvents()
                        Exit Sub
                    Else
                        Me.Close()
                    End If
                Else
                    Dim snds As New System.Media.SoundPlayer(My.Resources.correct)
                    snds.Play()
                    snds.Dispose()
                    NextGame()
                End If

            Else
                Lost = Lost + 1
                Label4.Visible = True
                Label1.Visible = False
                Label6.Visible = False

                Dim snds As New System.Media.SoundPlayer(My.Resources._ERROR)
                snds.Play()
                snds.Dispose()
                NextGame()
            End If
        Else
            ' In type 2 the buttons name images, so the right one is the image shown at position
            ' Correct.
            If Ans = Order(Correct) Then
                Win = Win + 1
                TtlD = Win + Lost
                Label3.Visible = True
                Label1.Visible = False
                Label6.Visible = False

                If Win >= 10 And (Win / TtlD) >= 0.8 Then
                    Pic1.Image = Nothing
                    Application.DoEvents()
                    Dim snds As New System.Media.SoundPlayer(My.Resources.complete)
                    snds.Play()
                    snds.Dispose()

                    Dim result As MsgBoxResult
                    result = MsgBox("形状記憶脳筋、形状記憶超脳筋の完全制覇おめでとうございます。" & ControlChars.CrLf & _
                                    "繰り返し挑戦して脳筋を鍛えてください。" & ControlChars.CrLf & _
                                    "また、新しいゲームも順次取り揃える予定です。" & ControlChars.CrLf & _
                                    "乞うご期待！！" & ControlChars.CrLf & _
                                    "もう一度やりますか？", MsgBoxStyle.YesNo, "形状記憶超脳筋")

                    If result = MsgBoxResult.Yes Then
                        CorrectDisp(False)
                        CorrectDisp2(False)

                        Application.DoEvents()
                        Win = 0
                        Lost = 0
                        LBDisp()
                        Label3.Visible = False
                        Label4.Visible = False
                        MakeQuestion()
                        ImNo = 1
                        PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
                        Pic1.Image = Img.Images(PicNo)
                        Button3.Enabled = True
                        Timer1.Enabled = True
                        Application.DoEvents()
                        Exit Sub
                    Else
                        Me.Close()
                    End If
                Else
                    Dim snds As New System.Media.SoundPlayer(My.Resources.correct)
                    snds.Play()
                    snds.Dispose()
                    NextGame()
                End If

            Else
                Lost = Lost + 1
                Label4.Visible = True
                Label1.Visible = False
                Label6.Visible = False
                Dim snds As New System.Media.SoundPlayer(My.Resources._ERROR)
                snds.Play()
                snds.Dispose()
                NextGame()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends every round whose answer does not clear the game: it updates the tally, reveals the
    ''' order, then sets up and starts the next round.
    ''' </summary>
    Private Sub NextGame()

        LBDisp()

        ' Reveals the shown order in the PicA strip for two seconds, and the form does not respond
        ' during the sleep. The answer buttons are hidden first, so a click during the sleep is not
        ' taken as a second answer to the same round.
        btn1.Visible = False
        btn2.Visible = False
        btn3.Visible = False
        btn4.Visible = False
        btn5.Visible = False
        btn6.Visible = False
        btn7.Visible = False
        btn8.Visible = False
        btn9.Visible = False
        btn10.Visible = False
        CorrectDisp(True)
        Pic1.Image = Nothing
        Application.DoEvents()
        System.Threading.Thread.Sleep(2000)
        CorrectDisp(False)
        CorrectDisp2(False)


        Label3.Visible = False
        Label4.Visible = False

        Application.DoEvents()
        ' A click on btnReturn during the sleep closes the form in DoEvents; no round follows.
        If Me.IsDisposed Then Exit Sub

        MakeQuestion()
        ImNo = 1
        PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
        Pic1.Image = Img.Images(PicNo)
        Button3.Enabled = True
        Timer1.Enabled = True

    End Sub

End Class
