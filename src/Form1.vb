Imports System.Windows.Forms

Public Class Form1

    'VARIABLE DECLARATIONS
    Dim strOut(10) As String                             'Holds the individual strings for each command piece.
    ''' <summary>
    ''' Only slots 0 and 1 are set. They hold the raw message and title for the preview, while
    ''' strOut holds the same choices as source text.
    ''' </summary>
    Dim strOut2(9) As String                             'Holds the text from strOut0, strOut1, strOut6, for execution.
    Dim strCmd As String                                 'Holds all of the command peices joined together using join()

    'HOLDS THE VALUES OF THE ACTUAL VALUES OF THE MESSAGE BOX PARAMATER CHOICES FOR EXECUTION OF THE MESSAGE BOX
    Dim btnOut As MessageBoxButtons                      'Holds the values of the three different button types
    Dim btnDefault As MessageBoxDefaultButton
    Dim iconOut As MessageBoxIcon                        'Holds the values of the Icons chosen by the user in the form.
    Dim btnHelp As Boolean                               'Holds the boolean 0=false 1=true
    Dim dlgKeyPress As DialogResult                      'dlgKeyPress holds the returned value of what key is pressed on the Messagebox.
    Dim optOut As MessageBoxOptions                      'Holds the values of the Messagebox options.

    'HOLDS THE VALUES OF THE RADIO BUTTONS ON THE USER INTERFACE BETWEEN THE DIFFERENT GROUPBOXES
    ''' <summary>
    ''' Must match how many of cbOpt1..cbOpt4 are checked. Only the cbOpt handlers change it.
    ''' </summary>
    Dim optcount As Integer
    Dim opttemp As Integer

    ''''''''''''''''''''''''''''''''''''''''''
    'KEY VARIABLE
    'FforeColor = foreground color (black, white)
    'F=Format e=element black or F1e Red
    '0 element in the form, I in array form
    ''''''''''''''''''''''''''''''''''''''''''
    Dim LabelArray(7) As Label                           'Holds the labels displaying the return in the user interface, so labels can be nicely hilighted red by color changing the foreground and background screen.

    'Subroutines

    Public Sub Update_Text_Box()

        'Initialize Parts of the text box
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label6.ForeColor = Color.Black
        Label7.ForeColor = Color.Black

        'TEXT OF MESSAGE
        If rbTextNOT.Checked = True Then
            ' In the code text this gives a string literal holding one space, " ", while the
            ' preview passes an empty message.
            strOut(0) = " "" "" "
            strOut2(0) = ""
        ElseIf rbText.Checked = True Then
            strOut(0) = Chr(34) & Replace(txtMSG.Text, Chr(34), Chr(34) & Chr(34)) & Chr(34)
            strOut2(0) = txtMSG.Text
        End If

        'TEXT ON TITLE BAR
        If rbTitlebarNOT.Checked = True Then
            ' The code text gets ", " " " and the preview title is a single space. Both sides use
            ' the same one-space text here.
            strOut(1) = ", "" "" "
            strOut2(1) = " "
        ElseIf rbTitlebar.Checked = True Then
            strOut(1) = ", " & Chr(34) & Replace(txtTitle.Text, Chr(34), Chr(34) & Chr(34)) & Chr(34)
            strOut2(1) = txtTitle.Text
        End If

        'MESSAGEBOXBUTTONS          Note: the strOut and the btnOut assigments must correlate between each other when an option is chosen
        If rbDefault.Checked = True Then
            ' MessageBoxButtons.OK is 0, so the literal 0 in the code text matches btnOut.
            strOut(2) = ", 0"
            btnOut = MessageBoxButtons.OK
        ElseIf rbOk.Checked = True Then
            strOut(2) = ", MessageBoxButtons.OK"
            btnOut = MessageBoxButtons.OK
        ElseIf rbARI.Checked = True Then
            strOut(2) = ", MessageBoxButtons.AbortRetryIgnore"
            btnOut = MessageBoxButtons.AbortRetryIgnore
        ElseIf rbOC.Checked = True Then
            strOut(2) = ", MessageBoxButtons.OKCancel"
            btnOut = MessageBoxButtons.OKCancel
        ElseIf rbRC.Checked = True Then
            strOut(2) = ", MessageBoxButtons.RetryCancel"
            btnOut = MessageBoxButtons.RetryCancel
        ElseIf rbYN.Checked = True Then
            strOut(2) = ", MessageBoxButtons.YesNo"
            btnOut = MessageBoxButtons.YesNo
        ElseIf rbYNC.Checked = True Then
            strOut(2) = ", MessageBoxButtons.YesNoCancel"
            btnOut = MessageBoxButtons.YesNoCancel
        End If

        'MESSAGEBOXICON     Note: the strOut and the iconOut assigments must correlate between each other when an option is chosen.
        If rbPic0.Checked = True Then
            ' MessageBoxIcon.None is 0, so ", 0" and ", MessageBoxIcon.None" produce the same box.
            strOut(3) = ", 0"
            iconOut = MessageBoxIcon.None
        ElseIf rbPic2.Checked = True Then
            strOut(3) = ", MessageBoxIcon.Information"
            ' Information and Asterisk share one value in MessageBoxIcon, so storing Asterisk
            ' matches the Information code text. Error, Hand and Stop share one value too, as do
            ' Warning and Exclamation.
            iconOut = MessageBoxIcon.Asterisk
        ElseIf rbPic3.Checked = True Then
            strOut(3) = ", MessageBoxIcon.Question"
            iconOut = MessageBoxIcon.Question
        ElseIf rbPic4.Checked = True Then
            strOut(3) = ", MessageBoxIcon.Exclamation"
            iconOut = MessageBoxIcon.Exclamation
        ElseIf rbPic5.Checked = True Then
            strOut(3) = ", MessageBoxIcon.Error"
            iconOut = MessageBoxIcon.Hand
        ElseIf rbNone.Checked = True Then
            strOut(3) = ", MessageBoxIcon.None"
            iconOut = MessageBoxIcon.None
        ElseIf rbWarn.Checked = True Then
            strOut(3) = ", MessageBoxIcon.Warning"
            iconOut = MessageBoxIcon.Exclamation
        ElseIf rbHand.Checked = True Then
            strOut(3) = ", MessageBoxIcon.Hand"
            iconOut = MessageBoxIcon.Hand
        ElseIf rbStop.Checked = True Then
            strOut(3) = ", MessageBoxIcon.Stop"
            iconOut = MessageBoxIcon.Hand
        ElseIf rbAsterisk.Checked = True Then
            strOut(3) = ", MessageBoxIcon.Asterisk"
            iconOut = MessageBoxIcon.Asterisk
        End If

        'MESSAGEBOXDEFAULTBUTTON    There are two different ways these results can be shown to the user.                          Note: the strOut and the btnDefault assigments must correlate between each other when an option is chosen.
        If rbBP1.Checked = True Then
            ' MessageBoxDefaultButton.Button1 is 0, which is why both ", 0" and Button1 store
            ' Button1.
            strOut(4) = ", 0"
            btnDefault = MessageBoxDefaultButton.Button1
        ElseIf rbBP1B.Checked = True Then
            strOut(4) = ", MessageBoxDefaultButton.Button1"
            btnDefault = MessageBoxDefaultButton.Button1
        ElseIf rbBP2.Checked = True Then
            strOut(4) = ", MessageBoxDefaultButton.Button2"
            btnDefault = MessageBoxDefaultButton.Button2
        ElseIf rbBP3.Checked = True Then
            strOut(4) = ", MessageBoxDefaultButton.Button3"
            btnDefault = MessageBoxDefaultButton.Button3
        End If

        'MESSAGEBOXOPTIONS  The way the options are written is a little different then the proper method of writing the options. 
        '                   In the MessageBox code, several different options can be selected by using the logical operator "OR".
        strOut(5) = ", "
        ' Reset on every rebuild so flags from earlier choices are not OR-ed in again. Zero means
        ' no options.
        optOut = Nothing
        ' optcount is the number of checked boxes among cbOpt1..cbOpt4. opttemp counts it down so
        ' "Or " is written only while more names follow. Example: cbOpt2 and cbOpt3 checked,
        ' optcount=2. After RightAlign opttemp=1 and "Or " is added; after RtlReading opttemp=0
        ' and nothing is added. The result is ", MessageBoxOptions.RightAlign Or
        ' MessageBoxOptions.RtlReading ".
        opttemp = optcount
        ' Checking any of cbOpt1..cbOpt4 clears cbOpt0 through its handler, so ", 0" and option
        ' names never appear together.
        If cbOpt0.Checked = True Then strOut(5) = ", 0"
        If cbOpt1.Checked = True Then
            strOut(5) = strOut(5) & "MessageBoxOptions.DefaultDesktopOnly "
            optOut = optOut Or MessageBoxOptions.DefaultDesktopOnly
            opttemp = opttemp - 1
            If opttemp < 1 Then
                'nothing
            Else
                strOut(5) = strOut(5) & "Or "
            End If
        End If
        If cbOpt2.Checked = True Then
            strOut(5) = strOut(5) & "MessageBoxOptions.RightAlign "
            optOut = optOut Or MessageBoxOptions.RightAlign
            opttemp = opttemp - 1
            If opttemp < 1 Then
                'nothing
            Else
                strOut(5) = strOut(5) & "Or "
            End If
        End If
        If cbOpt3.Checked = True Then
            strOut(5) = strOut(5) & "MessageBoxOptions.RtlReading "
            optOut = optOut Or MessageBoxOptions.RtlReading
            opttemp = opttemp - 1
            If opttemp < 1 Then
                'nothing
            Else
                strOut(5) = strOut(5) & "Or "
            End If
        End If
        ' cbOpt4 is tested last, so it never needs a trailing "Or ". A new option placed after it
        ' would need the countdown too.
        If cbOpt4.Checked = True Then
            strOut(5) = strOut(5) & "MessageBoxOptions.ServiceNotification "
            optOut = optOut Or MessageBoxOptions.ServiceNotification
        End If

        'MESSAGEBOX Help Button
        If rbFalse.Checked = True Then
            strOut(6) = ", False"
            btnHelp = False
        ElseIf rbTrue.Checked = True Then
            strOut(6) = ", True"
            btnHelp = True
        End If

        '**************************************************************************************************************************************
        strCmd = Join(strOut, "") 'JOIN(ARRAY NAME, DELIMETER) Combines all of the strOut() index values into strCmd               
        '**************************************************************************************************************************************

        'MESSAGE LABEL
        If rbReturn.Checked = True Then
            txtShow.Text = "Dim dlgKeyPress As DialogResult " & (vbCrLf) & vbCrLf & "dlgKeyPress = MessageBox.Show(" & strCmd & ")"
        ElseIf rbDontReturn.Checked = True Then
            txtShow.Text = vbCrLf & vbCrLf & "MessageBox.Show(" & strCmd & ")"
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The tooltip is shown before the copy, so the user sees it even if the clipboard call
        ' then fails.
        ToolTip1.Show("Copied to Clipboard", Button3)
        Clipboard.SetText(txtShow.Text)
    End Sub

    Private Sub btnPop_Click(sender As Object, e As EventArgs) Handles btnPop.Click
        ' The Help button in the box raises HelpRequested on this form. The handler is attached
        ' only while the box is open, so it does not stay attached after the preview. Because the
        ' Try catches every exception, RemoveHandler below always runs.
        AddHandler Me.HelpRequested, AddressOf Form1_HelpRequested          'Create a Help Button for the Upcoming Messagebox - This will create the HelpRequested Handler and assign it to the Handler phrase Form1_HelpRequested. 
        Try
            ' The preview is built from strOut2 and the enum fields, not from strCmd. The shown
            ' box only matches the copied code while each strOut piece agrees with its field.
            dlgKeyPress = MessageBox.Show(strOut2(0), strOut2(1), btnOut, iconOut, btnDefault, optOut, btnHelp)                      '***********************************************
        Catch ex As Exception
            ' After a failure dlgKeyPress keeps the value from the previous preview.
            MessageBox.Show(ex.Message)
        End Try
        RemoveHandler Me.HelpRequested, AddressOf Form1_HelpRequested       '***********************************************
        '**************************
        For i = 1 To 7                                                      'Reset all labels back to black.
            LabelArray(i).ForeColor = Color.Black
        Next i
        '**************************
        If rbReturn.Checked = True Then
            ' Joining an enum with & gives its number. Pressing Yes shows "dlgKeyPress = 6".
            txtReturned.Text = "dlgKeyPress = " & dlgKeyPress               'dlgKeyPress holds the return value of pressing the button.
            ' LabelArray is indexed by the DialogResult number, so LabelArray(n) must hold the
            ' label whose text reads "= n" (OK=1 through No=7, set in Form1_Load). Slot 0 is never
            ' assigned.
            LabelArray(dlgKeyPress).ForeColor = Color.Red                   'LabelArray() holds the labels, this sets the foreground color to RED.
        ElseIf rbDontReturn.Checked = False Then
            txtReturned.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Brings back the two options hidden while the Help button was chosen. They start unchecked.
    ''' </summary>
    Private Sub rbFalse_CheckedChanged(sender As Object, e As EventArgs) Handles rbFalse.CheckedChanged
        If rbFalse.Checked = True Then
            cbOpt1.Checked = False
            cbOpt1.Visible = True
            cbOpt4.Checked = False
            cbOpt4.Visible = True
            Label10.Visible = False
            Update_Text_Box()
        End If
    End Sub

    ''' <summary>
    ''' The Help button label tells the user these two options cannot be used with the Help button.
    ''' MessageBox.Show throws an ArgumentException for DefaultDesktopOnly or ServiceNotification
    ''' with the Help button. Unchecking them here also runs their handlers, so optcount stays in
    ''' step.
    ''' </summary>
    Private Sub rbTrue_CheckedChanged(sender As Object, e As EventArgs) Handles rbTrue.CheckedChanged
        If rbTrue.Checked = True Then
            cbOpt1.Checked = False
            cbOpt1.Visible = False
            cbOpt4.Checked = False
            cbOpt4.Visible = False
            Label10.Visible = True
            Update_Text_Box()
        End If
    End Sub

    Private Sub cbOpt0_CheckedChanged(sender As Object, e As EventArgs) Handles cbOpt0.CheckedChanged
        If cbOpt0.Checked = True Then
            cbOpt1.Checked = False
            cbOpt2.Checked = False
            cbOpt3.Checked = False
            cbOpt4.Checked = False
            ' Unchecking the four boxes above runs their handlers, which lower optcount. It is
            ' then forced to 0 so the count starts again from the true state.
            optcount = 0
            Update_Text_Box()
        ElseIf optcount = 0 Then
            ' With no other option box checked, "no options" stays the one choice shown.
            cbOpt0.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Keeps optcount equal to the number of checked option boxes. When the last one is cleared the
    ''' count reaches 0 and cbOpt0 is checked again, so one choice is always shown.
    ''' </summary>
    Private Sub cbOpt1_CheckedChanged(sender As Object, e As EventArgs) Handles cbOpt1.CheckedChanged
        If cbOpt1.Checked = True Then
            optcount = optcount + 1
            cbOpt0.Checked = False
        Else
            optcount = optcount - 1
            If optcount = 0 Then
                cbOpt0.Checked = True
            End If
        End If
        Update_Text_Box()
    End Sub
    Private Sub cbOpt2_CheckedChanged(sender As Object, e As EventArgs) Handles cbOpt2.CheckedChanged
        If cbOpt2.Checked = True Then
            optcount = optcount + 1
            cbOpt0.Checked = False
        Else
            optcount = optcount - 1
            If optcount = 0 Then
                cbOpt0.Checked = True
            End If
        End If
        Update_Text_Box()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://www.videos.example/@SampleAuthor")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("https://www.sampleauthor.example/YouTube/VB")
    End Sub

    ''' <summary>
    ''' Turning off the return display removes the old result and its red label.
    ''' </summary>
    Private Sub rbDontReturn_CheckedChanged(sender As Object, e As EventArgs) Handles rbDontReturn.CheckedChanged
        If rbDontReturn.Checked = True Then
            txtHead.Text = ("This program will help you generate the VB code for a custom MessageBox. " & vbNewLine)
            txtReturned.Text = Nothing
            Label1.ForeColor = Color.Black
            Label2.ForeColor = Color.Black
            Label3.ForeColor = Color.Black
            Label4.ForeColor = Color.Black
            Label5.ForeColor = Color.Black
            Label6.ForeColor = Color.Black
            Label7.ForeColor = Color.Black
            Update_Text_Box()
        End If
    End Sub

    Private Sub rbReturn_CheckedChanged(sender As Object, e As EventArgs) Handles rbReturn.CheckedChanged
        If rbReturn.Checked = True Then
            txtHead.Text = ("This program will help you generate the VB code for a custom MessageBox. " & vbNewLine)
            txtHead.AppendText("When the button is pressed in the Messagebox, it returns an integer ")
            txtHead.AppendText("value back to the program. In this example, the returned value is caught in the")
            txtHead.AppendText("variable dlgKeyPress.")
            Update_Text_Box()
        End If
    End Sub

    Private Sub cbOpt3_CheckedChanged(sender As Object, e As EventArgs) Handles cbOpt3.CheckedChanged
        If cbOpt3.Checked = True Then
            optcount = optcount + 1
            cbOpt0.Checked = False
        Else
            optcount = optcount - 1
            If optcount = 0 Then
                cbOpt0.Checked = True
            End If
        End If
        Update_Text_Box()
    End Sub

    Private Sub cbOpt4_CheckedChanged(sender As Object, e As EventArgs) Handles cbOpt4.CheckedChanged
        If cbOpt4.Checked = True Then
            optcount = optcount + 1
            cbOpt0.Checked = False
        Else
            optcount = optcount - 1
            If optcount = 0 Then
                cbOpt0.Checked = True
            End If
        End If
        Update_Text_Box()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '************************************************************************************************************************************
        'ASSIGN THE LABEL ARRAY
        LabelArray(1) = Label1
        LabelArray(2) = Label2
        LabelArray(3) = Label3
        LabelArray(4) = Label4
        LabelArray(5) = Label5
        LabelArray(6) = Label6
        LabelArray(7) = Label7
        '************************************************************************************************************************************

        'INITIALIZE THE INPUT TEXT BOXES - MESSAGE AND TITLE
        txtMSG.Text = "Insert Message Here"
        txtTitle.Text = "Insert Title Here"

        'INTRO TEXT BOX
        txtHead.Text = ("This program will help you generate the VB code for a custom MessageBox. " & vbNewLine)

        ' The terms image and the two answer buttons cover the whole form until Button1 hides
        ' them.
        PictureBox1.Visible = True
        PictureBox1.BringToFront()
        Button1.BringToFront()
        Button2.BringToFront()
        Button1.Visible = True
        Button2.Visible = True
    End Sub

    Private Sub Form1_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs)
        Beep()
        HelpForm1.Show()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the radio button being cleared as well as the one being set.
    ''' Update_Text_Box reads every control, so the second call rebuilds the same text.
    ''' </summary>
    Private Sub rbTextNOT_CheckedChanged(sender As Object, e As EventArgs) Handles rbTextNOT.CheckedChanged
        Update_Text_Box()
        txtMSG.Visible = False
    End Sub

    Private Sub rbText_CheckedChanged(sender As Object, e As EventArgs) Handles rbText.CheckedChanged
        txtMSG.Visible = True
        Update_Text_Box()
    End Sub

    Private Sub rbTitlebarNOT_CheckedChanged(sender As Object, e As EventArgs) Handles rbTitlebarNOT.CheckedChanged
        Update_Text_Box()
        txtTitle.Visible = False
    End Sub

    Private Sub rbTitlebar_CheckedChanged(sender As Object, e As EventArgs) Handles rbTitlebar.CheckedChanged
        Update_Text_Box()
        txtTitle.Visible = True
    End Sub

    Private Sub rbDefault_CheckedChanged(sender As Object, e As EventArgs) Handles rbDefault.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbARI_CheckedChanged(sender As Object, e As EventArgs) Handles rbARI.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbOk_CheckedChanged(sender As Object, e As EventArgs)
        Update_Text_Box()
    End Sub

    Private Sub rbOC_CheckedChanged(sender As Object, e As EventArgs) Handles rbOC.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbYN_CheckedChanged(sender As Object, e As EventArgs) Handles rbYN.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbRC_CheckedChanged(sender As Object, e As EventArgs) Handles rbRC.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbYNC_CheckedChanged(sender As Object, e As EventArgs) Handles rbYNC.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbPic0_CheckedChanged(sender As Object, e As EventArgs) Handles rbPic0.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbPic1_CheckedChanged(sender As Object, e As EventArgs)
        Update_Text_Box()
    End Sub

    Private Sub rbPic2_CheckedChanged(sender As Object, e As EventArgs) Handles rbPic2.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbPic3_CheckedChanged(sender As Object, e As EventArgs) Handles rbPic3.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbPic4_CheckedChanged(sender As Object, e As EventArgs) Handles rbPic4.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbPic5_CheckedChanged(sender As Object, e As EventArgs) Handles rbPic5.CheckedChanged
        Update_Text_Box()

    End Sub

    Private Sub rbBP1_CheckedChanged(sender As Object, e As EventArgs) Handles rbBP1.CheckedChanged
        Update_Text_Box()

    End Sub

    Private Sub rbBP2_CheckedChanged(sender As Object, e As EventArgs) Handles rbBP2.CheckedChanged
        Update_Text_Box()

    End Sub

    Private Sub rbBP3_CheckedChanged(sender As Object, e As EventArgs) Handles rbBP3.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub txtMSG_TextChanged(sender As Object, e As EventArgs) Handles txtMSG.TextChanged
        Update_Text_Box()

    End Sub

    Private Sub rbNone_CheckedChanged(sender As Object, e As EventArgs) Handles rbNone.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbWarn_CheckedChanged(sender As Object, e As EventArgs) Handles rbWarn.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbStop_CheckedChanged(sender As Object, e As EventArgs) Handles rbStop.CheckedChanged
        Update_Text_Box()

    End Sub

    ''' <summary>
    ''' Hides the terms screen and puts focus on the first group so the form can be used.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button2.Visible = False
        PictureBox1.Visible = False
        Button1.Visible = False
        LinkLabel1.TabStop = False
        GroupBox1.Focus()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub rbHand_CheckedChanged(sender As Object, e As EventArgs) Handles rbHand.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbAsterisk_CheckedChanged(sender As Object, e As EventArgs) Handles rbAsterisk.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbOk_CheckedChanged_1(sender As Object, e As EventArgs) Handles rbOk.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub rbBP1B_CheckedChanged(sender As Object, e As EventArgs) Handles rbBP1B.CheckedChanged
        Update_Text_Box()
    End Sub

    Private Sub txtTitle_TextChanged(sender As Object, e As EventArgs) Handles txtTitle.TextChanged
        Update_Text_Box()

    End Sub
End Class
