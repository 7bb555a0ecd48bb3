''' <summary>
''' Drives the dictionary window Form1 with real pointer moves, clicks and key presses sent through
''' Xdo and At. Each test then checks what lands in the meaning box RichTextBox5, its tooltip, the
''' related-words list and the clipboard. Text is placed straight into controls, but every lookup is
''' triggered through xdotool, so the form's own key and click handlers run while Xdo pumps the
''' message loop. Each test gets a freshly shown Form1 from OpenDictionary and ends with CloseAll,
''' so no form outlives its test.
''' </summary>
Public Class DictionaryWindowTests
    ''' <summary>
    ''' This is the tooltip expected on RichTextBox5 whenever a lookup finds nothing. It is compared
    ''' whole, so any change to the form's message must be made here too.
    ''' </summary>
    Private Const Apology As String = "क्षमा करें इस शब्द का हिंदी अर्थ शब्दकोश में मौजूद नहीं है!"
    Private Dictionary As Form1

    <SetUp>
    Public Sub OpenDictionary()
        Dictionary = New Form1
        Dictionary.Show()
        ' The pause lets the window be mapped on the display before the first xdotool click, while
        ' Xdo keeps the message loop running.
        Xdo("sleep 0.3")
    End Sub

    <TearDown>
    Public Sub CloseForms()
        CloseAll()
    End Sub

    ''' <summary>
    ''' Sets the word directly, then clicks the box to focus it and presses Return, so the lookup
    ''' goes through the form's key handler.
    ''' </summary>
    Private Sub LookUp(ByVal Word As String)
        Dictionary.TextBox17.Text = Word
        Xdo(At(Dictionary.TextBox17) & " click 1 key Return")
    End Sub

    <Test>
    Public Sub EnterButtonAndF2ShowTheEntryOfTheTypedWord()
        ' The surrounding spaces are deliberate: the entry must still start with the bare word.
        LookUp(" कमल ")
        StringAssert.StartsWith("कमल" & vbLf & "उच्चारणः- क-मल", Dictionary.RichTextBox5.Text)
        ' Clearing the box between the three triggers lets each StartsWith check prove that this
        ' trigger alone filled it.
        Dictionary.RichTextBox5.Clear()
        Xdo(At(Dictionary.Button20) & " click 1")
        StringAssert.StartsWith("कमल" & vbLf, Dictionary.RichTextBox5.Text)
        Dictionary.RichTextBox5.Clear()
        Xdo(At(Dictionary.TextBox17) & " click 1 key F2")
        StringAssert.StartsWith("कमल" & vbLf, Dictionary.RichTextBox5.Text)
    End Sub

    <Test>
    Public Sub EntryListsEachFilledFieldAfterItsCaptionWithItalicAndBold()
        LookUp("पानी")
        Dim Box = Dictionary.RichTextBox5
        ' Splitting on line feed only, the box must hold exactly these eight lines in this order,
        ' with no trailing line break.
        Assert.AreEqual({"पानी", "उच्चारणः- पा-नी", "व्युतपत्तिः- (सं॰) पानीय", "व्याकरणिक कोटिः- [सं-पु॰]",
                         "शब्दार्थः- नदी, तालाब और वर्षा से मिलने वाला द्रव, जल", "प्रयोगः- प्यासे को पानी पिलाओ।",
                         "मुहावरेः- पानी-पानी होना - बहुत लज्जित होना", "पर्यायः- जल, नीर, वारि"}, Box.Text.Split(vbLf))
        ' Selection lengths are the UTF-16 character counts of the searched words.
        Box.Select(Box.Text.IndexOf("प्यासे"), 6)
        Assert.IsTrue(Box.SelectionFont.Italic, "usage in italics")
        Box.Select(Box.Text.IndexOf("पानी-पानी"), 9)
        Assert.IsTrue(Box.SelectionFont.Bold, "idiom in bold")
        Box.Select(Box.Text.IndexOf("बहुत"), 4)
        Assert.IsFalse(Box.SelectionFont.Bold Or Box.SelectionFont.Italic, "plain after %e")
    End Sub

    <Test>
    Public Sub F3ShowsTheEntryOfTheWordSelectedInAMeaning()
        LookUp("कमल")
        Dim Box = Dictionary.RichTextBox5
        Box.Focus()
        Box.Select(Box.Text.IndexOf("पंकज"), 4)
        ' Moves the pointer 200 pixels above the window's centre, off the boxes under test, and
        ' sends F3 to the focused meaning box with its selection.
        Xdo(At(Dictionary, 0, -200) & " key F3")
        StringAssert.StartsWith("पंकज" & vbLf & "उच्चारणः- पं-कज", Box.Text)
    End Sub

    <Test>
    Public Sub UnknownWordsAndLatinSelectionsGetTheApology()
        LookUp("अनजान")
        Assert.AreEqual("", Dictionary.RichTextBox5.Text)
        Assert.AreEqual(Apology, Dictionary.ToolTip1.GetToolTip(Dictionary.RichTextBox5))

        ' Resetting the tooltip lets the next checks tell whether F3 set it again.
        Dictionary.ToolTip1.SetToolTip(Dictionary.RichTextBox5, "")
        Dictionary.RichTextBox5.Text = "water lily"
        Dictionary.RichTextBox5.Focus()
        Dictionary.RichTextBox5.Select(0, 1)
        Xdo(At(Dictionary, 0, -200) & " key F3")
        ' A one-letter Latin selection makes F3 do nothing. Five letters bring the apology but
        ' leave the box text unchanged.
        Assert.AreEqual("", Dictionary.ToolTip1.GetToolTip(Dictionary.RichTextBox5), "one Latin letter is passed over")
        Dictionary.RichTextBox5.Select(0, 5)
        Xdo(At(Dictionary, 0, -200) & " key F3")
        Assert.AreEqual(Apology, Dictionary.ToolTip1.GetToolTip(Dictionary.RichTextBox5))
        Assert.AreEqual("water lily", Dictionary.RichTextBox5.Text)
    End Sub

    <Test>
    Public Sub SearchWaitsForNonBlankInput()
        Assert.IsFalse(Dictionary.Button20.Enabled)
        Dictionary.TextBox17.Text = "   "
        Assert.IsFalse(Dictionary.Button20.Enabled)
        ' Return and F2 on blank input must not look anything up. TextBox1 staying empty is the
        ' evidence used for that.
        Xdo(At(Dictionary.TextBox17) & " click 1 key Return key F2")
        Assert.AreEqual("", Dictionary.RichTextBox5.Text)
        Assert.AreEqual("", Dictionary.TextBox1.Text, "nothing was looked up")
        Dictionary.TextBox17.Text = "क"
        Assert.IsTrue(Dictionary.Button20.Enabled)
    End Sub

    <Test>
    Public Sub RelatedWordsListsTheHeadWordsThatBeginWithTheInput()
        Dictionary.TextBox17.Text = "कम"
        Assert.AreEqual(0, Dictionary.ListBox3.Items.Count, "no list while CheckBox5 is clear")
        ' An offset of minus half the width plus 6 clicks 6 pixels inside the checkbox's left edge
        ' rather than its centre.
        Xdo(At(Dictionary.CheckBox5, -Dictionary.CheckBox5.Width \ 2 + 6) & " click 1")
        CollectionAssert.AreEquivalent({"कमल", "कमला", "कमाई"}, Dictionary.ListBox3.Items)
        Dim Item = Dictionary.ListBox3.GetItemRectangle(Dictionary.ListBox3.Items.IndexOf("कमाई"))
        ' Turns the item rectangle into an offset from the list's centre, as At expects. For
        ' example, an item at Y 32 with height 16 in a list 120 high gives dy = 32 + 8 - 60 = -20.
        Xdo(At(Dictionary.ListBox3, Item.X + 10 - Dictionary.ListBox3.Width \ 2, Item.Y + Item.Height \ 2 - Dictionary.ListBox3.Height \ 2) & " click 1")
        StringAssert.StartsWith("कमाई" & vbLf, Dictionary.RichTextBox5.Text)
        ' The list follows later typing without another checkbox click.
        Dictionary.TextBox17.Text = "पा"
        CollectionAssert.AreEquivalent({"पानी"}, Dictionary.ListBox3.Items)
    End Sub

    <Test>
    Public Sub RightClickCopyCopiesTheSelectionOfTheClickedBoxAndDeleteSparesTheMeanings()
        LookUp("कमल")
        ' Selecting all of TextBox17 gives a second box a selection too, so the copied text proves
        ' the menu used the box that was right-clicked.
        Dictionary.TextBox17.SelectAll()
        Dim Box = Dictionary.RichTextBox5
        Box.Select(Box.Text.IndexOf("पंकज"), 4)
        Clipboard.SetText("old")
        ' Right-clicks, waits for the menu, then clicks 50 right and 55 down from there; the
        ' assertion shows that item copies.
        Xdo(At(Box, 100, 40) & " click 3 sleep 0.5 mousemove_relative 50 55 click 1")
        Assert.AreEqual("पंकज", Clipboard.GetText())
        Dim Entry = Box.Text
        ' The same menu, 93 pixels down, is the Delete item.
        Xdo(At(Box, 100, 40) & " click 3 sleep 0.5 mousemove_relative 50 93 click 1")
        Assert.AreEqual(Entry, Box.Text, "Delete leaves the read-only meaning box as it is")
    End Sub

    <Test>
    Public Sub PictureBox4OpensTheAboutWindow()
        Xdo(At(Dictionary.PictureBox4) & " click 1")
        Dim About = OpenForm(Of SelterixSoft)()
        Assert.IsNotNull(About)
        Assert.IsTrue(About.Visible)
        Assert.AreSame(Dictionary, About.Owner)
    End Sub

    <Test>
    Public Sub ClosingTheDictionaryEndsTheProgram()
        ' The licence window is shown and then hidden, and closing the dictionary must dispose it
        ' as well.
        Dim Licence As New logo
        Licence.Show()
        Licence.Hide()
        Dictionary.Close()
        Xdo("sleep 0.2")
        Assert.IsTrue(Licence.IsDisposed, "the hidden licence window, the main form, is closed too")
    End Sub
End Class
