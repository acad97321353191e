' Tests for Form1: the terms screen, the MessageBox.Show code text built from the choices, the
' option boxes, the test run of the box, the help form and copying to the clipboard. RunShown
' hosts the form under its own message loop and hands back any failure from the steps. PressInBox
' answers a modal box with a timer, so a step must call it before the click that shows the box.
' That click does not return until the box closes.
Imports System.Runtime.ExceptionServices

''' <summary>
''' Drives Form1 as the program runs it: created, shown (so Form1_Load runs) and used through its
''' controls.
''' </summary>
Public Class WizardTests

    ''' <summary>
    ''' Runs the form with Application.Run, as the program does, so a shown box has the form as its
    ''' owner. The steps run in the form's Shown handler; what they throw is thrown again here.
    ''' </summary>
    Private Shared Sub RunShown(form As Form1, steps As Action)
        ' Keeps the exception so the Shown handler can finish normally and the form can still be
        ' closed.
        Dim failure As Exception = Nothing
        AddHandler form.Shown, Sub()
                                   Try
                                       steps()
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   ' Closing the form ends Application.Run, whether the steps
                                   ' passed or failed; without it the test would never return.
                                   form.Close()
                               End Sub
        Application.Run(form)
        ' Capture and Throw keep the original stack trace, so the failure points at the failing
        ' assertion rather than at this line.
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Starts a timer that presses, one a tick, the buttons of the shown box with these texts.
    ''' </summary>
    Private Shared Sub PressInBox(ParamArray buttonTexts() As String)
        ' The texts are pressed in the order given; for ("Help", "OK") one tick presses Help and a
        ' later tick presses OK.
        Dim pending As New Queue(Of String)(buttonTexts)
        ' This timer ticks on the UI thread, so its ticks run inside the modal box's own message
        ' loop while the click that opened it is still waiting.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Pressing a button can close the box and change OpenForms.
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' Peek rather than Dequeue: a text leaves the queue only
                                       ' once a matching button exists, so a tick that comes
                                       ' before the box appears simply tries the same text again.
                                       Dim button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = pending.Peek())
                                       ' Form1 itself is skipped, so only buttons in the shown box
                                       ' or another open form are pressed.
                                       If TypeOf box IsNot Form1 AndAlso button IsNot Nothing Then
                                           pending.Dequeue()
                                           ' The timer stops before the click, because the click
                                           ' may block; a later tick on an empty queue would make
                                           ' Peek throw.
                                           If pending.Count = 0 Then timer.Stop()
                                           button.PerformClick()
                                           ' At most one press per tick, since the copied list may
                                           ' no longer match the open forms after the click.
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub TermsScreenCoversTheFormUntilAgreedAndDeclineCloses()
        Using form As New Form1()
            form.Show()
            Assert.True(form.PictureBox1.Visible)
            Assert.NotNull(form.PictureBox1.BackgroundImage)
            Assert.NotSame(New Form().Icon, form.Icon)
            ' Controls are listed front to back, so both buttons sit above the picture that covers
            ' the form.
            Assert.Equal({form.Button2, form.Button1, form.PictureBox1}, form.Controls.Cast(Of Control)().Take(3))
            Assert.True(form.Button1.Visible AndAlso form.Button2.Visible)

            form.Button1.PerformClick()
            Assert.False(form.PictureBox1.Visible OrElse form.Button1.Visible OrElse form.Button2.Visible)
        End Using

        ' Not in a Using block, because declining closes the form and a form shown this way is
        ' disposed on Close.
        Dim declined As New Form1()
        declined.Show()
        declined.Button2.PerformClick()
        Assert.True(declined.IsDisposed)
    End Sub

    <Fact>
    Public Sub CodeTextFollowsEveryChoice()
        Using form As New Form1()
            form.Show()
            ' With nothing chosen, the Dim line is left blank and every argument is a placeholder,
            ' zero or False.
            Assert.Equal(vbCrLf & vbCrLf & "MessageBox.Show( "" "" , "" "" , 0, 0, 0, 0, False)", form.txtShow.Text)

            form.rbText.Checked = True
            form.txtMSG.Text = "Save ""draft""?"
            form.rbTitlebar.Checked = True
            form.txtTitle.Text = "Editor ""A"""
            form.rbYN.Checked = True
            form.rbPic3.Checked = True
            form.rbBP2.Checked = True
            form.cbOpt2.Checked = True
            form.cbOpt3.Checked = True
            form.rbTrue.Checked = True
            form.rbReturn.Checked = True
            ' Quotes typed in the boxes come out doubled, so Save "draft"? becomes "Save
            ' ""draft""?". The two checked options are joined with Or. Choosing a return value
            ' adds the Dim line and the assignment.
            Assert.Equal("Dim dlgKeyPress As DialogResult " & vbCrLf & vbCrLf &
                         "dlgKeyPress = MessageBox.Show(""Save """"draft""""?"", ""Editor """"A"""""", MessageBoxButtons.YesNo, MessageBoxIcon.Question, " &
                         "MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading , True)",
                         form.txtShow.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OptionBoxesKeepOneChoiceAndHelpHidesTheOptionsItCannotTake()
        Using form As New Form1()
            form.Show()
            form.cbOpt2.Checked = True
            form.cbOpt4.Checked = True
            ' Checking any numbered option clears cbOpt0.
            Assert.False(form.cbOpt0.Checked)
            Assert.EndsWith(", MessageBoxOptions.RightAlign Or MessageBoxOptions.ServiceNotification , False)", form.txtShow.Text)

            form.cbOpt2.Checked = False
            form.cbOpt4.Checked = False
            ' Once every numbered option is cleared, cbOpt0 is checked again.
            Assert.True(form.cbOpt0.Checked)
            Assert.EndsWith(", 0, False)", form.txtShow.Text)

            form.cbOpt0.Checked = False
            form.rbOC.Checked = True
            ' Changing the button choice also checks cbOpt0 again when no numbered option is set.
            Assert.True(form.cbOpt0.Checked)
            Assert.EndsWith(", 0, False)", form.txtShow.Text)

            form.cbOpt1.Checked = True
            form.cbOpt4.Checked = True
            form.rbTrue.Checked = True
            ' Turning the help button on hides cbOpt1 and cbOpt4 and clears them, which leaves
            ' only cbOpt0.
            Assert.False(form.cbOpt1.Visible OrElse form.cbOpt1.Checked OrElse form.cbOpt4.Visible OrElse form.cbOpt4.Checked)
            Assert.True(form.cbOpt0.Checked)
            Assert.EndsWith(", 0, True)", form.txtShow.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TestingTheCommandShowsTheKeyPressed()
        Dim form As New Form1()
        RunShown(form, Sub()
                           form.Button1.PerformClick()
                           form.rbYN.Checked = True
                           form.rbReturn.Checked = True
                           PressInBox("Yes")
                           form.btnPop.PerformClick()
                           ' DialogResult.Yes has the value 6. The label turns red while a
                           ' returned value is shown.
                           Assert.Equal("dlgKeyPress = 6", form.txtReturned.Text)
                           Assert.Equal(Color.Red, form.Label6.ForeColor)

                           form.rbDontReturn.Checked = True
                           Assert.Equal("", form.txtReturned.Text)
                           Assert.Equal(Color.Black, form.Label6.ForeColor)
                       End Sub)
    End Sub

    <Fact>
    Public Sub HelpButtonOpensTheCustomHelpForm()
        Dim form As New Form1()
        RunShown(form, Sub()
                           form.Button1.PerformClick()
                           form.rbTrue.Checked = True
                           PressInBox("Help", "OK")
                           form.btnPop.PerformClick()
                           ' This is the project's default instance of the help form, the one the
                           ' Help button shows.
                           Dim help = MessageBoxWizardV2.My.MyProject.Forms.HelpForm1
                           Assert.True(help.Visible)
                           help.Close()
                       End Sub)
    End Sub

    <Fact>
    Public Sub CopyPutsTheCodeOnTheClipboard()
        Using form As New Form1()
            form.Show()
            form.rbOC.Checked = True
            form.Button3.PerformClick()
            ' Button3 copies exactly the code text shown, here the text for OK and Cancel buttons.
            Assert.Equal(form.txtShow.Text, Clipboard.GetText())
        End Using
    End Sub
End Class
