''' <summary>
''' One test for each job of the program, through its own forms as My.Application and My.Forms join
''' them, then the rules and branches those jobs rest on.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Group letters of the main window's group buttons; index i here pairs with Letters(i), so "A"
    ''' goes with "ABCD".
    ''' </summary>
    Private Shared ReadOnly Groups As String() = {"A", "E", "I", "O", "U"}
    ''' <summary>
    ''' Letters on each group form, in the order the letter test clicks them: 4+4+6+6+6 gives all 26
    ''' letters, A to Z.
    ''' </summary>
    Private Shared ReadOnly Letters As String() = {"ABCD", "EFGH", "IJKLMN", "OPQRST", "UVWXYZ"}

    Private Shared Function GroupForm(ByVal group As String) As Form
        ' CallByName reads the My.Forms property "Group" & group, so "O" yields Forms.GroupO;
        ' reading a default instance creates the form when none exists yet.
        Return CType(CallByName(Forms, "Group" & group, CallType.Get), Form)
    End Function

    Private Shared Function Find(ByVal owner As Form, ByVal name As String) As Button
        ' The string indexer searches only the owner's direct children by Name; an unknown name
        ' gives Nothing, so the later PerformClick throws.
        Return CType(owner.Controls(name), Button)
    End Function

    <Fact>
    Public Sub StartShowsTheMainWindow()
        OnUi(Sub()
                 ' Clearing the default instances lets Run create a fresh MainForm instead of
                 ' reusing one left by an earlier test.
                 Reset()
                 Dim app As Global.Staggered_Speech_2009.My.MyApplication = Global.Staggered_Speech_2009.My.MyProject.Application
                 Dim seen As New List(Of String)
                 ' The timer ticks on this thread only once Run is pumping messages, so the main
                 ' window is already shown when the handler runs.
                 Dim ticker As New System.Windows.Forms.Timer With {.Interval = 200}
                 AddHandler ticker.Tick, Sub()
                                             ' Disposing the timer at once means the handler runs
                                             ' a single time.
                                             ticker.Dispose()
                                             Dim main As Form = app.OpenForms(0)
                                             ' Type name, whether it is the My.Forms default
                                             ' instance, and visibility give "MainForm True True"
                                             ' when Run shows the startup form.
                                             seen.Add(main.GetType().Name & " " & (main Is Forms.MainForm) & " " & main.Visible)
                                             For Each c As Control In main.Controls
                                                 ' Only visible controls are recorded, in the order
                                                 ' main.Controls holds them, which fixes the order of
                                                 ' the expected list.
                                                 If c.Visible Then seen.Add(c.Text)
                                             Next
                                             ' Closing the startup form ends Run, so control comes
                                             ' back to the assertion below.
                                             main.Close()
                                         End Sub
                 ticker.Start()
                 app.Run(New String() {})
                 ' Eleven entries: the form line, then the text of ten visible controls, the first
                 ' with empty text.
                 Assert.Equal({"MainForm True True", "", "<=  Delete", "space", "Speak", "U V W X Y Z", "O P Q R S T", "I J K L M N", "E F G H", "A B C D", "MenuStrip1"}, seen.ToArray())
             End Sub)
    End Sub

    <Fact>
    Public Sub GroupButtonsAnnounceTheGroupAndShowItsForm()
        OnUi(Sub()
                 Dim main = Start()
                 For Each group In Groups
                     ' Spoken collects the lines the speech class writes to standard output during
                     ' the click.
                     Dim said = Spoken(Sub() Find(main, "btnGroup" & group).PerformClick())
                     ' "Group", four spaces, then the letter, such as "Group    O" for the O
                     ' button.
                     Assert.Equal({"Group    " & group}, said)
                     Assert.True(GroupForm(group).Visible, group)
                     ' Show does not bring back a minimized form, so its button could not reopen it.
                     Assert.False(GroupForm(group).MinimizeBox, group)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub EveryLetterIsAppendedCopiedSpokenAndHidesItsGroup()
        OnUi(Sub()
                 Dim main = Start()
                 Dim expected As String = ""
                 For i As Integer = 0 To Groups.Length - 1
                     Dim group As String = Groups(i)
                     ' The group is opened again before each letter because clicking a letter
                     ' hides its form, as the last assertion checks.
                     For Each letter As Char In Letters(i)
                         Find(main, "btnGroup" & group).PerformClick()
                         Dim said = Spoken(Sub() Find(GroupForm(group), "btn" & letter).PerformClick())
                         ' The message grows by one letter per click: after the A group it is
                         ' "ABCD", and at the end it holds all 26 letters in order.
                         expected &= letter
                         Assert.Equal(expected, main.lblMessage.Text)
                         ' Each letter also puts the whole message on the clipboard, not just the
                         ' new letter.
                         Assert.Equal(expected, Clipboard.GetText())
                         Assert.Equal({CStr(letter)}, said)
                         Assert.False(GroupForm(group).Visible, letter)
                     Next
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub BothBackButtonsHideTheGroupAndChangeNothing()
        OnUi(Sub()
                 Dim main = Start()
                 ' The label is set directly, so the clipboard is set separately; neither may
                 ' change when a back button is pressed.
                 main.lblMessage.Text = "HI"
                 Clipboard.SetText("kept")
                 For Each group In Groups
                     ' Each group form has two back buttons, and both are checked for every group.
                     For Each back In {"btnBack", "btnBack1"}
                         Find(main, "btnGroup" & group).PerformClick()
                         Find(GroupForm(group), back).PerformClick()
                         Assert.False(GroupForm(group).Visible, group & back)
                         Assert.Equal("HI", main.lblMessage.Text)
                         Assert.Equal("kept", Clipboard.GetText())
                     Next
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub SpaceIsAddedAndLocksTheButtonUntilTimerSpace()
        OnUi(Sub()
                 Dim main = Start()
                 ' The designer colour is read before any hover, so it can be compared once the
                 ' lock ends.
                 Dim designer As Color = main.btnSpace.BackColor
                 main.lblMessage.Text = "HI"
                 Hover(main.btnSpace, True)
                 Assert.Equal({"space"}, Spoken(Sub() main.btnSpace.PerformClick()))
                 Assert.Equal("HI ", main.lblMessage.Text)
                 Assert.Equal("HI ", Clipboard.GetText())
                 Hover(main.btnSpace, False)
                 ' While the button is locked, leaving it turns it White rather than back to its
                 ' designer colour.
                 Assert.Equal(Color.White.ToArgb(), main.btnSpace.BackColor.ToArgb())
                 ' The lock outlasts 2000 ms of pumping and ends within the next 2000 ms, after
                 ' which the designer colour returns.
                 Pump(2000)
                 Assert.False(main.btnSpace.Enabled)
                 Assert.True(PumpUntil(Function() main.btnSpace.Enabled, 2000))
                 Assert.Equal(designer.ToArgb(), main.btnSpace.BackColor.ToArgb())
             End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheLastCharacterAndLocksUntilTimerDel()
        OnUi(Sub()
                 Dim main = Start()
                 main.lblMessage.Text = "HIS"
                 main.btnDel.PerformClick()
                 ' "HIS" loses only its last character, giving "HI", which is also copied to the
                 ' clipboard.
                 Assert.Equal("HI", main.lblMessage.Text)
                 Assert.Equal("HI", Clipboard.GetText())
                 Pump(2000)
                 Assert.False(main.btnDel.Enabled)
                 Assert.True(PumpUntil(Function() main.btnDel.Enabled, 2000))
             End Sub)
    End Sub

    <Fact>
    Public Sub DeleteEmptiesAOneCharacterMessageAndLeavesAnEmptyOne()
        OnUi(Sub()
                 Dim main = Start()
                 main.lblMessage.Text = "H"
                 Clipboard.SetText("H")
                 main.btnDel.PerformClick()
                 Assert.Equal("", main.lblMessage.Text)
                 ' Emptying the message also empties the clipboard, although it held "H".
                 Assert.False(Clipboard.ContainsText())

                 ' Start resets the clipboard, so "kept" is set after it; with an empty message
                 ' Delete keeps the clipboard but still locks the button.
                 main = Start()
                 Clipboard.SetText("kept")
                 main.btnDel.PerformClick()
                 Assert.Equal("", main.lblMessage.Text)
                 Assert.Equal("kept", Clipboard.GetText())
                 Assert.False(main.btnDel.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub SpeakSaysTheMessageInLowerCaseAndLocksUntilTimerSpk()
        OnUi(Sub()
                 Dim main = Start()
                 main.lblMessage.Text = "HI YOU"
                 ' The message is lowercased and given a full stop: "HI YOU" is spoken as "hi
                 ' you.".
                 Assert.Equal({"hi you."}, Spoken(Sub() main.btnSpeak.PerformClick()))
                 ' Speak locks for a shorter proven span than Space and Delete: still disabled
                 ' after 1500 ms, enabled within 2000 ms more.
                 Pump(1500)
                 Assert.False(main.btnSpeak.Enabled)
                 Assert.True(PumpUntil(Function() main.btnSpeak.Enabled, 2000))

                 main.btnSpeak.PerformClick()
                 Assert.False(main.btnSpeak.Enabled)
                 ' Hovering over the locked Speak button enables it again before its lock time
                 ' ends.
                 Hover(main.btnSpeak, True)
                 Assert.True(main.btnSpeak.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub SpeakSaysNothingForAnEmptyMessage()
        OnUi(Sub()
                 Dim main = Start()
                 ' An empty message writes no line at all, yet the button still locks.
                 Assert.Empty(Spoken(Sub() main.btnSpeak.PerformClick()))
                 Assert.False(main.btnSpeak.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub FeedbackMenuSilencesAndRestoresGroupAndLetterSpeech()
        OnUi(Sub()
                 Dim main = Start()
                 ' The menu item toggles speech feedback, and lblSpk shows "No" or "Yes" for the
                 ' current state.
                 main.SpeakOnButtonClickToolStripMenuItem.PerformClick()
                 Assert.Equal("No", main.lblSpk.Text)
                 Dim said = Spoken(Sub()
                                       main.btnGroupO.PerformClick()
                                       Forms.GroupO.btnT.PerformClick()
                                   End Sub)
                 Assert.Empty(said)
                 ' With feedback off, the letter is still appended; the message began empty, so it
                 ' is just "T".
                 Assert.Equal("T", main.lblMessage.Text)

                 main.SpeakOnButtonClickToolStripMenuItem.PerformClick()
                 Assert.Equal("Yes", main.lblSpk.Text)
                 said = Spoken(Sub()
                                   main.btnGroupO.PerformClick()
                                   Forms.GroupO.btnS.PerformClick()
                               End Sub)
                 Assert.Equal({"Group    O", "S"}, said)
             End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheMessageToTheChosenFile()
        OnUi(Sub()
                 Dim main = Start()
                 ' A new Guid name means no file exists there before the save.
                 Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
                 main.lblMessage.Text = "SAVED TEXT"
                 ' Answer must be set up before the click, because PerformClick blocks while the
                 ' dialog runs modally and the timer answers it from within that modal loop.
                 Answer(ChooseFile(path, "Save"))
                 main.SaveMessageToolStripMenuItem.PerformClick()
                 Assert.Equal("SAVED TEXT", File.ReadAllText(path))
                 File.Delete(path)
             End Sub)
    End Sub

    <Fact>
    Public Sub OpenMakesTheFilesTextTheMessage()
        OnUi(Sub()
                 Dim main = Start()
                 ' GetTempFileName creates an empty file, which WriteAllText then fills.
                 Dim path As String = IO.Path.GetTempFileName()
                 File.WriteAllText(path, "LINE ONE" & vbLf & "LINE TWO")
                 main.lblMessage.Text = "OLD"
                 Answer(ChooseFile(path, "Open"))
                 main.OpenMessageToolStripMenuItem.PerformClick()
                 ' The whole file becomes the message, with its LF line break kept as it is.
                 Assert.Equal("LINE ONE" & vbLf & "LINE TWO", main.lblMessage.Text)
                 File.Delete(path)
             End Sub)
    End Sub

    <Fact>
    Public Sub CancelledSaveAndOpenSayActionCancelledAndChangeNothing()
        OnUi(Sub()
                 Dim main = Start()
                 Dim shown As New List(Of String)
                 Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
                 main.lblMessage.Text = "KEEP"
                 ' Presetting FileName puts the path the save would write to if Cancel were not
                 ' pressed.
                 main.SaveFileDialog1.FileName = path
                 ' Two steps per command: Cancel on the file dialog, then the text of the message
                 ' box that follows is read and its OK pressed.
                 Answer(Press("Cancel"), ReadAndOk(shown))
                 main.SaveMessageToolStripMenuItem.PerformClick()
                 Answer(Press("Cancel"), ReadAndOk(shown))
                 main.OpenMessageToolStripMenuItem.PerformClick()
                 Assert.Equal({"Action cancelled.", "Action cancelled."}, shown.ToArray())
                 Assert.Equal("KEEP", main.lblMessage.Text)
                 Assert.False(File.Exists(path))
             End Sub)
    End Sub

    <Fact>
    Public Sub NewMessageEmptiesOnlyAfterOk()
        OnUi(Sub()
                 Dim main = Start()
                 main.lblMessage.Text = "OLD"
                 ' New first asks for confirmation; Cancel keeps the message and OK empties it.
                 Answer(Press("Cancel"))
                 main.NewMessageToolStripMenuItem.PerformClick()
                 Assert.Equal("OLD", main.lblMessage.Text)
                 Answer(Press("OK"))
                 main.NewMessageToolStripMenuItem.PerformClick()
                 Assert.Equal("", main.lblMessage.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheGroupsAndLeavesTheMessageOnTheClipboard()
        OnUi(Sub()
                 Dim main = Start()
                 main.btnGroupA.PerformClick()
                 ' The GroupA instance is held here, since reading Forms.GroupA after exit would
                 ' give a new form instead of the disposed one.
                 Dim groupA As Form = Forms.GroupA
                 main.lblMessage.Text = "BYE"
                 Clipboard.SetText("other")
                 main.ExitToolStripMenuItem.PerformClick()
                 Assert.True(main.IsDisposed)
                 Assert.True(groupA.IsDisposed)
                 ' On exit a non-empty message replaces what the clipboard held.
                 Assert.Equal("BYE", Clipboard.GetText())
             End Sub)
    End Sub

    <Fact>
    Public Sub ExitWithAnEmptyMessageLeavesTheClipboardAsItWas()
        OnUi(Sub()
                 Dim main = Start()
                 Clipboard.SetText("other")
                 ' Closing the main window directly counts as exit as well; with an empty message
                 ' the clipboard keeps "other".
                 main.Close()
                 Assert.Equal("other", Clipboard.GetText())
             End Sub)
    End Sub

    <Fact>
    Public Sub CopyPutsTheMessageOnTheClipboardUnlessEmpty()
        OnUi(Sub()
                 Dim main = Start()
                 Clipboard.SetText("other")
                 ' With the empty message from Start, Copy leaves the clipboard as it was.
                 main.CopyMessageToolStripMenuItem.PerformClick()
                 Assert.Equal("other", Clipboard.GetText())
                 main.lblMessage.Text = "COPY"
                 main.CopyMessageToolStripMenuItem.PerformClick()
                 Assert.Equal("COPY", Clipboard.GetText())
             End Sub)
    End Sub

    <Fact>
    Public Sub PasteMakesTheClipboardTheMessage()
        OnUi(Sub()
                 Dim main = Start()
                 main.lblMessage.Text = "OLD"
                 Clipboard.SetText("PASTED")
                 main.PasteClipboardToMessageToolStripMenuItem.PerformClick()
                 Assert.Equal("PASTED", main.lblMessage.Text)
                 Clipboard.Clear()
                 ' With the clipboard cleared, Paste makes the message empty.
                 main.PasteClipboardToMessageToolStripMenuItem.PerformClick()
                 Assert.Equal("", main.lblMessage.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub EditMessagePutsTheTextBackOnOkOnly()
        OnUi(Sub()
                 Dim main = Start()
                 main.lblMessage.Text = "OLD"
                 main.EditMessageToolStripMenuItem.PerformClick()
                 ' Loading the edit window copies the current message into its text box.
                 Assert.Equal("OLD", Forms.EditMessage.txtMessage.Text)
                 Forms.EditMessage.txtMessage.Text = "NEW"
                 Forms.EditMessage.btnCancel.PerformClick()
                 Assert.Equal("OLD", main.lblMessage.Text)

                 ' The edit window closed by Cancel was disposed, so this click opens a new
                 ' default instance that shows "OLD" again.
                 main.EditMessageToolStripMenuItem.PerformClick()
                 Assert.Equal("OLD", Forms.EditMessage.txtMessage.Text)
                 Forms.EditMessage.txtMessage.Text = "NEW"
                 ' The instance is held before OK so its disposal can be checked; the default
                 ' instance would be a new form once disposed.
                 Dim edit As Form = Forms.EditMessage
                 Forms.EditMessage.btnOK.PerformClick()
                 Assert.Equal("NEW", main.lblMessage.Text)
                 Assert.True(edit.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        OnUi(Sub()
                 Dim main = Start()
                 main.AboutToolStripMenuItem1.PerformClick()
                 Dim about As Form = Forms.AboutBox
                 Assert.True(about.Visible)
                 Assert.Equal("About", about.Text)
                 ' Product name and version on two lines, matching the label that the About window
                 ' fills on load.
                 Assert.Equal("Staggered Speech 2009" & vbCrLf & "Version 1.0.0.0", Forms.AboutBox.lblProduct.Text)
                 Forms.AboutBox.btnOK.PerformClick()
                 ' OK closes the About window, which disposes it.
                 Assert.True(about.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub EveryButtonHighlightsOnHoverAndGetsItsDesignerColourBack()
        OnUi(Sub()
                 Dim main = Start()
                 Dim owners As New List(Of Form) From {main}
                 For Each group In Groups
                     ' Every group form is opened so that its buttons exist and can be collected.
                     Find(main, "btnGroup" & group).PerformClick()
                     owners.Add(GroupForm(group))
                 Next
                 Dim designer As New Dictionary(Of Button, Integer)
                 For Each owner In owners
                     ' btnSpeak is left out of this list.
                     For Each b In owner.Controls.OfType(Of Button)().Where(Function(x) x IsNot main.btnSpeak)
                         designer(b) = b.BackColor.ToArgb()
                     Next
                 Next
                 ' 43 buttons: 7 on the main window (five group buttons, Space and Delete), 6 on
                 ' each of groups A and E (four letters and two back buttons), and 8 on each of I,
                 ' O and U (six letters and two back buttons).
                 Assert.Equal(7 + 6 + 6 + 8 + 8 + 8, designer.Count)
                 For Each pair In designer
                     Hover(pair.Key, True)
                     ' Hover must change the colour; leaving must give back exactly the designer
                     ' ARGB value recorded above.
                     Assert.NotEqual(pair.Value, pair.Key.BackColor.ToArgb())
                     Hover(pair.Key, False)
                     Assert.Equal(pair.Value, pair.Key.BackColor.ToArgb())
                 Next
             End Sub)
    End Sub
End Class
