''' <summary>
''' The program's jobs through the forms as the program joins them: My.Application makes
''' frmPassword, which hands on to My.Forms' frmMessageProgram. Exit (End) and About (a modal MsgBox)
''' are checked by running the program, not here.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Only Message3 lacks a trailing vbNewLine, so messages written one after another join exactly
    ''' as Message1 &amp; Message2 &amp; Message3.
    ''' </summary>
    Const Message1 As String = "Greetings.  This is message #1!" & vbNewLine
    Const Message2 As String = "Howdy, all.  This is message #2!" & vbNewLine
    Const Message3 As String = "Goodbye!  This is message #3."

    ' Setting a default instance to Nothing disposes it, so every test starts from new forms.
    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.frmPassword = Nothing
        My.Forms.frmMessageProgram = Nothing
    End Sub

    Private Shared Function CallProtected(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        ' Reflection looks up a non-public instance method by name on the target's runtime type,
        ' so tests can call protected members such as OnCreateMainForm and OnKeyDown. If no method
        ' matches, GetMethod returns Nothing and the Invoke call fails.
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ' Buttons only click while their form is shown.
    Private Shared Function ShownForm(Of T As Form)(ByVal form As T) As T
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartMakesThePasswordFormTheMainForm()
        CallProtected(My.Application, "OnCreateMainForm")
        ' get_MainForm is the compiled getter of the MainForm property, read here after
        ' OnCreateMainForm has run.
        Assert.Same(My.Forms.frmPassword, CallProtected(My.Application, "get_MainForm"))
    End Sub

    <Fact>
    Public Sub RightPasswordShowsTheMainFormAndHidesThePasswordForm()
        Dim password = ShownForm(My.Forms.frmPassword)
        ' The accepted password is case-sensitive here: the theory below shows that the lowercase
        ' "welvavel" leaves the password form open.
        password.txtPassword.Text = "Welvavel"
        password.btnContinue.PerformClick()
        Assert.True(My.Forms.frmMessageProgram.Visible)
        Assert.False(password.Visible)
    End Sub

    <Theory, InlineData(""), InlineData("welvavel")>
    Public Sub WrongOrEmptyPasswordLeavesThePasswordForm(ByVal typed As String)
        Dim password = ShownForm(My.Forms.frmPassword)
        password.txtPassword.Text = typed
        password.btnContinue.PerformClick()
        Assert.False(My.Forms.frmMessageProgram.Visible)
        Assert.True(password.Visible)
    End Sub

    <Fact>
    Public Sub EnterInThePasswordBoxChecksThePassword()
        Dim password = ShownForm(My.Forms.frmPassword)
        password.txtPassword.Text = "Welvavel"
        ' Tab is sent first to show that only Enter runs the check: after Tab the password form is
        ' still visible.
        CallProtected(password.txtPassword, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        Assert.True(password.Visible)
        CallProtected(password.txtPassword, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.True(My.Forms.frmMessageProgram.Visible)
        Assert.False(password.Visible)
    End Sub

    <Fact>
    Public Sub ButtonAWritesTheCheckedRadioButtonsMessage()
        Dim main = ShownForm(My.Forms.frmMessageProgram)
        main.rdoMessage2.Checked = True
        main.btnRadioButtons.PerformClick()
        Assert.Equal(Message2, main.lblMessages.Text)
        main.rdoMessage3.Checked = True
        ' The menu item is checked against the same rule as the button, with a different radio
        ' button checked.
        main.mnuButtonA.PerformClick()
        Assert.Equal(Message3, main.lblMessages.Text)
    End Sub

    <Fact>
    Public Sub ButtonAWithNoRadioButtonCheckedLeavesTheBox()
        Dim main = ShownForm(My.Forms.frmMessageProgram)
        main.lblMessages.Text = Message1
        main.btnRadioButtons.PerformClick()
        Assert.Equal(Message1, main.lblMessages.Text)
    End Sub

    <Fact>
    Public Sub ButtonBClearsThenWritesTheCheckedBoxesMessagesInOrder()
        Dim main = ShownForm(My.Forms.frmMessageProgram)
        main.lblMessages.Text = Message1
        main.chkMessage2.Checked = True
        main.chkMessage3.Checked = True
        ' The label holds Message1 beforehand, so the expected text proves the click clears the
        ' label before writing.
        main.btnCheckboxes.PerformClick()
        Assert.Equal(Message2 & Message3, main.lblMessages.Text)
        main.chkMessage1.Checked = True
        ' chkMessage1 is checked last but written first, so the output follows the boxes' fixed
        ' order, not the order they were checked.
        main.mnuButtonB.PerformClick()
        Assert.Equal(Message1 & Message2 & Message3, main.lblMessages.Text)
    End Sub

    <Fact>
    Public Sub ButtonBWithNoBoxCheckedEmptiesTheBox()
        Dim main = ShownForm(My.Forms.frmMessageProgram)
        main.lblMessages.Text = Message1
        main.btnCheckboxes.PerformClick()
        Assert.Equal("", main.lblMessages.Text)
    End Sub

    <Theory, InlineData(1), InlineData(2), InlineData(3)>
    Public Sub ButtonCWritesTheMessageTheScrollBarStandsAt(ByVal position As Integer)
        Dim main = ShownForm(My.Forms.frmMessageProgram)
        ' Scroll positions 1 to 3 map to Message1 to Message3 through the index position - 1.
        main.vsbMessages.Value = position
        main.mnuButtonC.PerformClick()
        Assert.Equal({Message1, Message2, Message3}(position - 1), main.lblMessages.Text)
    End Sub

    <Fact>
    Public Sub RandomWritesEachOfTheThreeMessagesAndNothingElse()
        Dim main = ShownForm(My.Forms.frmMessageProgram)
        Dim seen As New HashSet(Of String)
        ' If each click chose among three messages with equal chance, sixty clicks would miss one
        ' of them with a probability of about 8e-11.
        For i = 1 To 60
            main.btnRandomMessage.PerformClick()
            seen.Add(main.lblMessages.Text)
        Next
        ' Set equality checks two things at once: all three messages appeared, and no other text
        ' did.
        Assert.Equal(New HashSet(Of String)({Message1, Message2, Message3}), seen)
    End Sub

    <Fact>
    Public Sub ClearAllAndFileClearEmptyTheBox()
        Dim main = ShownForm(My.Forms.frmMessageProgram)
        main.lblMessages.Text = Message1
        main.btnClear.PerformClick()
        Assert.Equal("", main.lblMessages.Text)
        ' The label is refilled so that the menu's Clear is tested on its own, apart from the
        ' button's.
        main.lblMessages.Text = Message1
        main.mnuClear.PerformClick()
        Assert.Equal("", main.lblMessages.Text)
    End Sub

End Class
