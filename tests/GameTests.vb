''' <summary>
''' Drives the real frmTest through its controls. Its pictures are replaced by 140 plain
''' colours whose red value is the picture's index, so a picture can be told by its colour.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' The form under test, created by Start and disposed either by the next Start or by Run once
    ''' the body ends.
    ''' </summary>
    Private F As frmTest
    ''' <summary>
    ''' The DialogResult that the answerer timer in Run gives every other open form, so a test sets
    ''' it before the answer that raises a dialog.
    ''' </summary>
    Private Reply As DialogResult = DialogResult.OK
    ''' <summary>
    ''' Counts the dialogs answered; a form is counted only while its DialogResult still differs
    ''' from Reply, so each dialog adds one.
    ''' </summary>
    Private Boxes As Integer
    ''' <summary>
    ''' Red values of Pic1 in the order it showed them: the first one is taken at Start, then one on
    ''' each timer tick while btn1 is hidden. Index 0 is the first picture shown.
    ''' </summary>
    Private Seq As New List(Of Integer)
    ''' <summary>
    ''' Names of Label3, Label4 and PicA1 in the order each became visible, so a test can tell a win
    ''' reveal from a loss reveal.
    ''' </summary>
    Private Shown As New List(Of String)

    ''' <summary>
    ''' Reads private instance fields of frmTest by reflection. If a name is absent this returns
    ''' Nothing, and the later GetValue or SetValue throws.
    ''' </summary>
    Private Function Fld(name As String) As FieldInfo
        Return GetType(frmTest).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
    End Function

    Private Function Ctl(name As String) As Control
        Return F.Controls(name)
    End Function

    ''' <summary>
    ''' The red value of the top-left pixel is the picture's index in the list built by Start, so an
    ''' image made from index 37 reads back as 37.
    ''' </summary>
    Private Function Pic(name As String) As Integer
        Return CType(CType(Ctl(name), PictureBox).Image, Bitmap).GetPixel(0, 0).R
    End Function

    Private Sub Click(name As String)
        ' PerformClick runs the button's handler on this thread, so this returns only after any
        ' sleep or dialog inside that handler has ended.
        CType(Ctl(name), Button).PerformClick()
    End Sub

    ''' <summary>Clicks the button half a second later from another thread, so that a click made
    ''' while the form sleeps is taken when the form next handles its messages.</summary>
    Private Sub ClickSoon(name As String)
        ' The pool thread must not touch the form, so after the delay it posts the click with
        ' BeginInvoke. The click runs on the form's thread when that thread next processes
        ' messages.
        ThreadPool.QueueUserWorkItem(Sub()
                                         Thread.Sleep(500)
                                         F.BeginInvoke(New MethodInvoker(Sub() Click(name)))
                                     End Sub)
    End Sub

    ''' <summary>Label5 holds "41" (position 4, kind 1) or "4-72" (position 4, picture 7, kind 2).
    ''' Returns the position, the right button and the kind.</summary>
    Private Function Answer() As Integer()
        ' "4-72" loses its last character to become "4-7", which splits into {4, 7}, giving {4, 7,
        ' 2}. "41" becomes "4" and gives {4, 4, 1}, so for kind 1 the right button is the position
        ' itself.
        Dim t = Ctl("Label5").Text, p = t.Substring(0, t.Length - 1).Split("-"c)
        Return {CInt(p(0)), CInt(p(p.Length - 1)), CInt(Right(t, 1))}
    End Function

    Private Sub WaitFor(cond As Func(Of Boolean))
        ' Polls the condition and pumps messages with DoEvents, so timer ticks and posted clicks
        ' run on this thread meanwhile. Throws TimeoutException after 20 seconds.
        Dim limit = Now.AddSeconds(20)
        Do Until cond()
            If Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    Private Sub ToQuestion()
        ' The question phase has begun once btn1 is visible.
        WaitFor(Function() Ctl("btn1").Visible)
    End Sub

    ''' <summary>Opens a new form and restarts until the round's question is of the given kind
    ''' (0: any).</summary>
    Private Sub Start(Optional kind As Integer = 0)
        If F IsNot Nothing Then F.Dispose()
        Seq.Clear()
        Shown.Clear()
        F = New frmTest()
        ' A 10 ms interval makes the showing phase pass quickly. The same timer drives the Seq
        ' recording added below.
        Dim timer1 As Windows.Forms.Timer = Fld("_Timer1").GetValue(F)
        timer1.Interval = 10
        Dim images = Fld("_Img").GetValue(F).Images
        images.Clear()
        For i = 0 To 139
            Dim b As New Bitmap(32, 32)
            Graphics.FromImage(b).Clear(Color.FromArgb(i, 0, 0))
            images.Add(b)
        Next
        F.Show()
        ' With kind 0 the condition short-circuits and no restart happens. Otherwise Button3 is
        ' clicked until Label5 ends in the wanted kind.
        Do While kind <> 0 AndAlso Answer()(2) <> kind
            Click("Button3")
        Loop
        ' Pic1 already shows the first picture before any tick, so it is recorded here.
        Seq.Add(Pic("Pic1"))
        AddHandler timer1.Tick, Sub() If Not Ctl("btn1").Visible Then Seq.Add(Pic("Pic1"))
        For Each name In {"Label3", "Label4", "PicA1"}
            AddHandler Ctl(name).VisibleChanged, Sub(s, e) If CType(s, Control).Visible Then Shown.Add(CType(s, Control).Name)
        Next
    End Sub

    ''' <summary>Runs the body on a thread of its own, which owns the form and answers its
    ''' message boxes with Reply.</summary>
    Private Sub Run(body As Action)
        Dim err As Exception = Nothing
        Dim t As New Thread(Sub()
                                ' The answerer timer is created on this thread, so it ticks in
                                ' this thread's message loops, including those of modal dialogs.
                                ' Setting DialogResult on a modal form closes it.
                                Dim answerer As New Windows.Forms.Timer With {.Interval = 20}
                                AddHandler answerer.Tick, Sub()
                                                              For Each o As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                                                  If o IsNot F AndAlso o.DialogResult <> Reply Then
                                                                      Boxes += 1
                                                                      o.DialogResult = Reply
                                                                  End If
                                                              Next
                                                          End Sub
                                answerer.Start()
                                Try
                                    body()
                                Catch ex As Exception
                                    err = ex
                                Finally
                                    If F IsNot Nothing AndAlso Not F.IsDisposed Then F.Dispose()
                                End Try
                            End Sub)
        ' Windows Forms needs a single-threaded apartment.
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        ' Rethrows the body's exception, such as an assertion failure, on the test thread and
        ' keeps its original stack trace.
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    <Fact>
    Public Sub StartAsksThenShowsScoreAndFirstPicture()
        Run(Sub()
                Start()
                ' Showing the form raises exactly one dialog by the time Start returns.
                Assert.Equal(1, Boxes)
                Assert.Equal("0勝 0敗", Ctl("LB").Text)
                Assert.True(Ctl("Pic1").Visible)
                Assert.Equal(Pic("PicA1"), Pic("Pic1"))
                Assert.False(Ctl("btn1").Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ShowingPhaseShowsTheTenPicturesInOrderThenTheButtons()
        Run(Sub()
                Start()
                ToQuestion()
                Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) Pic("PicA" & i)), Seq)
                Assert.Equal(10, Seq.Distinct().Count())
                ' All ten pictures come from one block of ten indices, for example 30 to 39.
                Assert.Single(Seq.Select(Function(i) i \ 10).Distinct())
                For i = 1 To 10
                    Assert.True(Ctl("btn" & i).Visible)
                Next
                Assert.False(Ctl("Button3").Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub KindOneShowsThePictureOfThePositionAsked()
        Run(Sub()
                Start(1)
                ToQuestion()
                Dim a = Answer()
                Assert.True(Ctl("Label1").Visible)
                Assert.True(Ctl("Pic1").Visible)
                ' Seq is zero-based, so position 4 is Seq(3).
                Assert.Equal(Seq(a(0) - 1), Pic("Pic1"))
                Click("btn" & a(0))
                Assert.Equal({"Label3", "PicA1"}, Shown)
                Assert.Equal("1勝 0敗", Ctl("LB").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub KindTwoAsksForThePictureShownAtPosition()
        Run(Sub()
                Start(2)
                ToQuestion()
                ' first is the start of the block of ten: a first picture of 47 gives 40, so PicB1
                ' to PicB10 must show 40 to 49.
                Dim a = Answer(), first = (Seq(0) \ 10) * 10
                Assert.True(Ctl("Label6").Visible)
                Assert.Equal(a(0) & "番目に表示されたのはどれでしょう？", Ctl("Label6").Text)
                For i = 1 To 10
                    Assert.True(Ctl("PicB" & i).Visible)
                    Assert.Equal(first + i - 1, Pic("PicB" & i))
                Next
                Assert.Equal(Seq(a(0) - 1), Pic("PicB" & a(1)))
                Click("btn" & a(1))
                Assert.Equal({"Label3", "PicA1"}, Shown)
                Assert.Equal("1勝 0敗", Ctl("LB").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongAnswersAreCountedAsLossesThenANewRoundStarts()
        Run(Sub()
                For Each kind In {1, 2}
                    Start(kind)
                    ToQuestion()
                    ' The same button is clicked again during the two-second reveal.
                    Dim wrong = "btn" & Answer()(1) Mod 10 + 1
                    ' The delayed click is queued before Click, because Click blocks through the
                    ' reveal. The assertions then require a single Label4 and a single loss.
                    ClickSoon(wrong)
                    Click(wrong)
                    Assert.Equal({"Label4", "PicA1"}, Shown)
                    Assert.Equal("0勝 1敗", Ctl("LB").Text)
                    Assert.False(Ctl("btn1").Visible)
                    Assert.True(Ctl("Button3").Enabled)
                    Assert.Equal(Pic("PicA1"), Pic("Pic1"))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub CompletionAsksToPlayAgain()
        Run(Sub()
                Start()
                ' Nine wins plus the coming right answer makes ten, which reaches completion.
                Fld("Win").SetValue(F, 9)
                ToQuestion()
                Reply = DialogResult.Yes
                Click("btn" & Answer()(1))
                Assert.Equal(2, Boxes)
                Assert.Equal("0勝 0敗", Ctl("LB").Text)
                Assert.False(Ctl("btn1").Visible)
                Assert.True(Ctl("Button3").Enabled)
                Fld("Win").SetValue(F, 9)
                ToQuestion()
                Reply = DialogResult.No
                Click("btn" & Answer()(1))
                Assert.Equal(3, Boxes)
                ' Answering No to the play-again dialog disposes the form.
                Assert.True(F.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub CompletionNeedsARateOfEightTenths()
        Run(Sub()
                Start()
                ' Ten wins out of thirteen is about 0.77, below 0.8, so no further dialog appears
                ' and Boxes stays 1.
                Fld("Win").SetValue(F, 9)
                Fld("Lost").SetValue(F, 3)
                ToQuestion()
                Click("btn" & Answer()(1))
                Assert.Equal(1, Boxes)
                Assert.Equal("10勝 3敗", Ctl("LB").Text)
                ' Twelve wins out of fifteen is exactly 0.8, which raises the dialog.
                Fld("Win").SetValue(F, 11)
                ToQuestion()
                Reply = DialogResult.No
                Click("btn" & Answer()(1))
                Assert.Equal(2, Boxes)
            End Sub)
    End Sub

    <Fact>
    Public Sub RestartClearsTheScoreAndStartsANewRound()
        Run(Sub()
                Start()
                Fld("Win").SetValue(F, 1)
                Fld("Lost").SetValue(F, 1)
                Click("Button3")
                Assert.Equal("0勝 0敗", Ctl("LB").Text)
                ' Restart begins a new round with a new first picture, so the recording starts
                ' over from it.
                Seq.Clear()
                Seq.Add(Pic("Pic1"))
                ToQuestion()
                Assert.Equal(10, Seq.Count)
                Click("btn" & Answer()(1))
                Assert.Equal("1勝 0敗", Ctl("LB").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        Run(Sub()
                Start()
                Click("btnReturn")
                Assert.True(F.IsDisposed)
                ' Quit is clicked during the two-second reveal after an answer.
                Start()
                ToQuestion()
                ' Quit is posted so that it lands while the answer handler is in its reveal, and
                ' the form must still end up disposed.
                ClickSoon("btnReturn")
                Click("btn" & Answer()(1))
                Assert.True(F.IsDisposed)
            End Sub)
    End Sub

End Class
