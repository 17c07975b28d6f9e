''' <summary>
''' Main form. Every route to a message writes one of the three fixed strings into lblMessages.
''' </summary>
Public Class frmMessageProgram

  'Global variable declarations ...

  'Messages
  Dim message1 As String = "Greetings.  This is message #1!" & vbNewLine
  Dim message2 As String = "Howdy, all.  This is message #2!" & vbNewLine
  ''' <summary>
  ''' Messages 1 and 2 end in a new line and message 3 does not, so check-box output stacks one
  ''' message per line with no blank line after the last.
  ''' </summary>
  Dim message3 As String = "Goodbye!  This is message #3."


  Private Sub btnRadioButtons_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                              Handles btnRadioButtons.Click

    'Display appropriate message based on which radio button is checked
    ' No radio button starts checked, so until one is picked this button leaves the box unchanged.
    If rdoMessage1.Checked Then lblMessages.Text = message1
    If rdoMessage2.Checked Then lblMessages.Text = message2
    If rdoMessage3.Checked Then lblMessages.Text = message3

  End Sub

  ''' <summary>
  ''' End stops the program at once, without raising the form's closing events.
  ''' </summary>
  Private Sub btnExit_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                           Handles btnExit.Click

    'Exit program
    End

  End Sub

  Private Sub btnScrollbar_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                             Handles btnScrollbar.Click

    'Display message based on which scroll bar position setting
    ' Minimum 1, Maximum 3 and LargeChange 1 let Value reach 3 - 1 + 1 = 3, so exactly one branch
    ' always matches.
    If vsbMessages.Value = 1 Then lblMessages.Text = message1
    If vsbMessages.Value = 2 Then lblMessages.Text = message2
    If vsbMessages.Value = 3 Then lblMessages.Text = message3

  End Sub

  Private Sub btnClear_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                         Handles btnClear.Click

    'Clear message
    lblMessages.Text = ""

  End Sub

  Private Sub btnCheckboxes_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                              Handles btnCheckboxes.Click

    'Display message(s) based on which check boxes are checked
    btnClear.PerformClick()
    ' The box is cleared first so the appends below start from empty. With nothing checked it
    ' stays empty.
    If chkMessage1.Checked Then
      lblMessages.Text = message1
    End If
    If chkMessage2.Checked Then
      lblMessages.Text = lblMessages.Text & message2
    End If
    If chkMessage3.Checked Then
      lblMessages.Text = lblMessages.Text & message3
    End If

  End Sub

  Private Sub mnuAbout_Click(ByVal sender As Object, _
                             ByVal e As EventArgs) Handles mnuAbout.Click

    'Display a message box with the history of the program
    Dim Message As String

    Message = "This program was written using Visual Basic 6 " & _
              "by Welvavel Zenlelix in September 1997, with a few revisions in " & _
              "February 1998.  Some more revisions were made in " & _
              "March 2001, and even a few more changes in the fall of 2005.  " & _
              "Additional changes were made in the fall of 2006, the fall of " & _
              "2013, and the fall of 2015.  In the fall of 2019 Welvavel converted " & _
              "the program to Visual Basic 2010."

    MsgBox(Message, MsgBoxStyle.OkOnly, "About This Program")


  End Sub

  Private Sub mnuExit_Click(ByVal sender As Object, _
                            ByVal e As EventArgs) Handles mnuExit.Click
    'Exit the program
    End
  End Sub

  Private Sub mnuClear_Click(ByVal sender As Object, _
                             ByVal e As EventArgs) Handles mnuClear.Click
    'Clear message
    btnClear.PerformClick()
  End Sub

  Private Sub mnuButtonC_Click(ByVal sender As Object, _
                               ByVal e As EventArgs) Handles mnuButtonC.Click
    ' The menu items click the buttons so that each action's logic lives in one handler.
    btnScrollbar.PerformClick()
  End Sub

  Private Sub mnuButtonB_Click(ByVal sender As Object, _
                               ByVal e As EventArgs) Handles mnuButtonB.Click
    btnCheckboxes.PerformClick()
  End Sub

  Private Sub mnuButtonA_Click(ByVal sender As Object, _
                               ByVal e As EventArgs) Handles mnuButtonA.Click
    btnRadioButtons.PerformClick()
  End Sub

  'Action to generate a random message every time this button is clicked
  Private Sub btnRandomMessage_Click(ByVal sender As Object, _
                                     ByVal e As EventArgs) Handles btnRandomMessage.Click
    'Declare local variables ...
    Dim RandomNumber As Integer

    'Initialize random number generator
    Randomize()

    'Generate random number between 1 and 3, inclusive
    ' Rnd is below 1, so 0.99 gives Int(2.97) + 1 = 3 and 0 gives 1.
    RandomNumber = Int(Rnd() * 3) + 1

    'Display the random message
    If RandomNumber = 1 Then
      lblMessages.Text = message1
    End If
    If RandomNumber = 2 Then
      lblMessages.Text = message2
    End If
    If RandomNumber = 3 Then
      lblMessages.Text = message3
    End If

  End Sub

End Class
