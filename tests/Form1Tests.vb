''' <summary>
''' Tests drive the card-reading form only through its controls: they show it, check a topic radio
''' button, click buttons or raise picture-box clicks, then check which group box is visible, where
''' the cards sit and what the label says. ShownForm and ClickOn set up and poke a form directly.
''' WhenOpen handles the modal cases, the application's Main and a message box, by running a check
''' from a timer inside that modal loop and then closing the window so the call under test can
''' return.
''' </summary>
Public Class Form1Tests

    ' Raises a picture box's Click event as a mouse click does, so that the form's Handles wiring runs.
    Private Shared Sub ClickOn(box As PictureBox)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The form is shown first because a child's Visible reads False while its parent is hidden, so
    ''' the group box checks depend on it.
    ''' </summary>
    Private Shared Function ShownForm() As VELVERO.Form1
        Dim form As New VELVERO.Form1()
        form.Show()
        Return form
    End Function

    ' Runs check on the message loop once a form of the named type shows, then lets the loop go on.
    Private Shared Sub WhenOpen(typeName As String, check As Action(Of Form))
        ' A Windows Forms timer ticks only while a message loop pumps, so it keeps polling every
        ' 100 ms inside Main or a modal dialog.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim open = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(shown) shown.GetType().Name = typeName AndAlso shown.Visible)
                                   If open Is Nothing Then Return
                                   ' The timer is disposed before check runs, so a check that
                                   ' closes the window cannot be entered a second time.
                                   timer.Dispose()
                                   check(open)
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub StartOpensTheTopicChoiceAndExitEndsTheProgram()
        Dim topicShown, cardsShown As Boolean
        ' Values are only captured here and asserted after Main returns; clicking Button2 ends the
        ' loop, otherwise the test would never finish.
        WhenOpen("Form1", Sub(form As VELVERO.Form1)
                              topicShown = form.GroupBox1.Visible
                              cardsShown = form.GroupBox2.Visible
                              form.Button2.PerformClick()
                          End Sub)
        VELVERO.My.MyApplication.Main(New String() {})
        Assert.True(topicShown)
        Assert.False(cardsShown)
    End Sub

    <Fact>
    Public Sub ConfirmWithATopicShowsTheCardView()
        Using form = ShownForm()
            form.RadioButton1.Checked = True
            form.Button1.PerformClick()
            Assert.False(form.GroupBox1.Visible)
            Assert.True(form.GroupBox2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ConfirmWithNoTopicPromptsAndKeepsTheTopicChoice()
        Dim caption As String = Nothing, prompt As String = Nothing
        Using form = ShownForm()
            WhenOpen("MessageBoxForm", Sub(box)
                                           caption = box.Text
                                           ' The prompt text is read from a private field, and
                                           ' setting DialogResult closes the box so PerformClick
                                           ' returns.
                                           prompt = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
                                           box.DialogResult = DialogResult.OK
                                       End Sub)
            form.Button1.PerformClick()
            Assert.Equal("提示", caption)
            Assert.Equal("請先選擇!", prompt)
            Assert.True(form.GroupBox1.Visible)
            Assert.False(form.GroupBox2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ShuffleDealsEveryCardToOneOfTheFourPiles()
        Using form = ShownForm()
            form.RadioButton1.Checked = True
            form.Button1.PerformClick()
            form.Button8.PerformClick()
            ' The three spread boxes are left out, leaving the 44 dealt cards; more than one
            ' distinct Left means they were not all dealt to one pile.
            Dim cards = form.GroupBox2.Controls.OfType(Of PictureBox)().Except({form.PictureBox2, form.PictureBox7, form.PictureBox21}).ToList()
            Assert.Equal(44, cards.Count)
            Assert.All(cards, Sub(card) Assert.Contains(card.Location, {New Point(300, 351), New Point(402, 351), New Point(501, 351), New Point(596, 351)}))
            Assert.True(cards.Select(Function(card) card.Left).Distinct().Count() > 1)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnACardReadsItForTheChosenTopic()
        Using form = ShownForm()
            form.RadioButton1.Checked = True
            ' The same card is clicked under two topics, and each time only the text after the
            ' card name changes.
            ClickOn(form.PictureBox17)
            Assert.StartsWith("倒吊者(正位)::感情上", form.Label1.Text)
            form.RadioButton2.Checked = True
            ClickOn(form.PictureBox17)
            Assert.StartsWith("倒吊者(正位)::你的學業", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClicksLayTheThreeSpreadBoxes()
        Using form = ShownForm()
            ' Each click moves its spread box to a fixed spot.
            ClickOn(form.PictureBox2)
            ClickOn(form.PictureBox7)
            ClickOn(form.PictureBox21)
            Assert.Equal(New Point(73, 320), form.PictureBox2.Location)
            Assert.Equal(New Point(209, 320), form.PictureBox7.Location)
            Assert.Equal(New Point(209, 124), form.PictureBox21.Location)
        End Using
    End Sub

End Class
