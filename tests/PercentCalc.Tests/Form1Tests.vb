''' <summary>
''' Drives the real Form1 the way a user does: text typed into the boxes, radio buttons checked and
''' buttons clicked, reading back the total and the share labels. Each test runs on its own STA
''' thread, as Main does, and fails instead of hanging when a dialog or message loop does not end.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Expected text of the warning box that the negative-value tests collect through MessagesWhile
    ''' and compare one for one.
    ''' </summary>
    Private Const Warning As String = "0以上の数値を入力してください"

    ''' <summary>
    ''' Runs body on a new thread and rethrows its exception on the test thread, because an
    ''' exception thrown on the worker would otherwise never reach xUnit.
    ''' </summary>
    Private Shared Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(Sub()
                                     ' With the invariant culture the share labels use a dot as
                                     ' decimal separator, so expected texts such as "33.3%" hold
                                     ' on any machine.
                                     Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub)
        ' If Join times out, a background thread still stuck in a dialog or message loop does not
        ' keep the test process alive.
        worker.IsBackground = True
        ' Windows Forms controls and message boxes need a single-threaded apartment, so this must
        ' be set before Start.
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        ' The 30-second limit turns a form or box that never closes into a failed assertion
        ' instead of a hung run.
        Assert.True(worker.Join(30000), "the form's thread did not finish")
        ' The original exception is kept as inner exception, so its stack trace from the worker
        ' thread survives.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Runs Form1.Main and calls whenShown on its form once the message loop runs.</summary>
    Private Shared Sub RunMain(whenShown As Action(Of PercentCalc.Form1))
        OnUiThread(Sub()
                       ' The Windows Forms timer is created on the worker thread, so its Tick can
                       ' only fire once Main's message loop is pumping on that same thread.
                       Dim timer As New Timer With {.Interval = 50}
                       AddHandler timer.Tick, Sub()
                                                  ' Stopping first makes whenShown run exactly once,
                                                  ' even if it pumps messages itself.
                                                  timer.Stop()
                                                  ' Single fails unless exactly one Form1 is open;
                                                  ' whenShown must end Main's loop, as both callers do
                                                  ' by closing the form or clicking Button2, or Join
                                                  ' times out.
                                                  whenShown(Application.OpenForms.OfType(Of PercentCalc.Form1)().Single())
                                              End Sub
                       timer.Start()
                       PercentCalc.Form1.Main()
                   End Sub)
    End Sub

    ''' <summary>Shows a new Form1, runs body on it and closes it again.</summary>
    Private Shared Sub WithForm(body As Action(Of PercentCalc.Form1))
        OnUiThread(Sub()
                       Dim form As New PercentCalc.Form1()
                       ' Show creates the form and its controls without a message loop, so setting
                       ' Text fires the form's handlers directly on this thread.
                       form.Show()
                       Try
                           body(form)
                       Finally
                           ' Closing in Finally keeps a failed assertion from leaving the form
                           ' open on the thread.
                           form.Close()
                       End Try
                   End Sub)
    End Sub

    Private Shared Function Find(form As Form, name As String) As Control
        ' Searches nested containers too; Single fails if a name is missing or used twice.
        Return form.Controls.Find(name, True).Single()
    End Function

    Private Shared Function Shares(form As Form) As String()
        ' Per1 to Per10 are the row shares and Per11 the total's share.
        Return Enumerable.Range(1, 11).Select(Function(i) Find(form, "Per" & i).Text).ToArray()
    End Function

    ''' <summary>
    ''' Runs action while a timer closes every message box that opens, and returns their messages.
    ''' </summary>
    Private Shared Function MessagesWhile(action As Action) As List(Of String)
        Dim messages As New List(Of String)
        ' Ticks reach this timer while a message box's own modal loop pumps messages, so it can
        ' close boxes that would otherwise block action.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' ToList takes a snapshot because closing a box changes
                                   ' Application.OpenForms during the loop.
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is PercentCalc.Form1).ToList()
                                       ' The box text is read from the non-public msgbox_text
                                       ' field; if the box type has no such field, GetField
                                       ' returns Nothing and the next line throws.
                                       Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       messages.Add(CStr(text.GetValue(box)))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            ' Stopped in Finally so that no later tick closes forms outside action.
            timer.Stop()
        End Try
        Return messages
    End Function

    <Fact>
    Public Sub StartShowsTheFormWithEveryShareAtZero()
        Dim visible As Boolean
        Dim shown As String() = Nothing
        RunMain(Sub(form)
                    visible = form.Visible
                    shown = Shares(form)
                    form.Close()
                End Sub)
        Assert.True(visible)
        ' Before any value is typed, every share shows a bare "0" without a percent sign.
        Assert.Equal(Enumerable.Repeat("0", 11), shown)
    End Sub

    <Fact>
    Public Sub ValuesGiveTotalAndShares()
        WithForm(Sub(form)
                     Find(form, "Suuchi1").Text = "1"
                     Find(form, "Suuchi2").Text = "1"
                     Find(form, "Suuchi3").Text = "2"
                     Assert.Equal("4", Find(form, "Suuchi11").Text)
                     ' 1 + 1 + 2 = 4, so rows 1 and 2 get 1/4 = 25%, row 3 gets 2/4 = 50%, and the
                     ' total row shows 100%.
                     Assert.Equal({"25%", "25%", "50%", "0%", "0%", "0%", "0%", "0%", "0%", "0%", "100%"}, Shares(form))
                 End Sub)
    End Sub

    <Fact>
    Public Sub DecimalsChoiceReformatsTheShares()
        WithForm(Sub(form)
                     For i = 1 To 3
                         Find(form, "Suuchi" & i).Text = "1"
                     Next
                     Dim firstShare = New List(Of String)
                     For Each choice In {"RadioButton2", "RadioButton3", "RadioButton1"}
                         CType(Find(form, choice), RadioButton).Checked = True
                         firstShare.Add(Find(form, "Per1").Text)
                     Next
                     ' With 1/3 = 33.333…, RadioButton2 gives one decimal, RadioButton3 two and
                     ' RadioButton1 none.
                     Assert.Equal({"33.3%", "33.33%", "33%"}, firstShare)
                 End Sub)
    End Sub

    <Fact>
    Public Sub NegativeValueWarnsAndIsStillCounted()
        WithForm(Sub(form)
                     Find(form, "Suuchi1").Text = "5"
                     Dim messages = MessagesWhile(Sub() Find(form, "Suuchi2").Text = "-5")
                     Assert.Equal({Warning}, messages)
                     ' 5 + (-5) = 0, so the total is 0 and all shares fall back to the bare "0" of
                     ' a zero total.
                     Assert.Equal("0", Find(form, "Suuchi11").Text)
                     Assert.Equal(Enumerable.Repeat("0", 11), Shares(form))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ClearEmptiesNamesAndZeroesValues()
        WithForm(Sub(form)
                     Find(form, "Suuchi1").Text = "3"
                     Find(form, "Suuchi10").Text = "7"
                     ' Button3 is the clear button here.
                     CType(Find(form, "Button3"), Button).PerformClick()
                     For i = 1 To 10
                         Assert.Equal("", Find(form, "Meisyou" & i).Text)
                         Assert.Equal("0", Find(form, "Suuchi" & i).Text)
                     Next
                     Assert.Equal("0", Find(form, "Suuchi11").Text)
                     Assert.Equal(Enumerable.Repeat("0", 11), Shares(form))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheFormAndEndsMain()
        Dim closed As PercentCalc.Form1 = Nothing
        RunMain(Sub(form)
                    closed = form
                    CType(Find(form, "Button2"), Button).PerformClick()
                End Sub)
        ' After Main returns, the form closed by Button2 is disposed.
        Assert.True(closed.IsDisposed)
    End Sub

    ''' <summary>
    ''' Every row has its own handler and share line; values 1 to 10 give each row a different share,
    ''' typed with one decimal chosen and then reformatted to two.
    ''' </summary>
    <Fact>
    Public Sub EveryRowCountsAndShowsItsOwnShare()
        WithForm(Sub(form)
                     CType(Find(form, "RadioButton2"), RadioButton).Checked = True
                     For i = 1 To 10
                         Find(form, "Suuchi" & i).Text = CStr(i)
                     Next
                     Assert.Equal("55", Find(form, "Suuchi11").Text)
                     ' 1 + … + 10 = 55; for example 1/55 = 1.818… shows as 1.8% and 6/55 = 10.909…
                     ' as 10.9%.
                     Assert.Equal({"1.8%", "3.6%", "5.5%", "7.3%", "9.1%", "10.9%", "12.7%", "14.5%", "16.4%", "18.2%", "100.0%"}, Shares(form))
                     CType(Find(form, "RadioButton3"), RadioButton).Checked = True
                     Assert.Equal({"1.82%", "3.64%", "5.45%", "7.27%", "9.09%", "10.91%", "12.73%", "14.55%", "16.36%", "18.18%", "100.00%"}, Shares(form))
                 End Sub)
    End Sub

    <Fact>
    Public Sub EveryRowWarnsOnlyOnItsOwnNegativeValue()
        WithForm(Sub(form)
                     For i = 1 To 10
                         Dim box = Find(form, "Suuchi" & i)
                         Assert.Equal({Warning}, MessagesWhile(Sub() box.Text = "-1"))
                         ' Resetting to 0 keeps only one negative value on the form at a time, so
                         ' each row's change must raise exactly one warning.
                         box.Text = "0"
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub ZeroTotalKeepsSharesAtZeroWhenDecimalsChange()
        WithForm(Sub(form)
                     CType(Find(form, "RadioButton3"), RadioButton).Checked = True
                     ' A zero total keeps the bare "0" even when the decimal choice changes.
                     Assert.Equal(Enumerable.Repeat("0", 11), Shares(form))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ValueTextCountsUpToItsLeadingNumber()
        WithForm(Sub(form)
                     Find(form, "Suuchi1").Text = "12abc"
                     Find(form, "Suuchi2").Text = "abc"
                     ' "12abc" counts as 12 and "abc" as 0, so row 1 holds 12/12 = 100%.
                     Assert.Equal("12", Find(form, "Suuchi11").Text)
                     Assert.Equal("100%", Find(form, "Per1").Text)
                     Assert.Equal("0%", Find(form, "Per2").Text)
                 End Sub)
    End Sub

End Class
