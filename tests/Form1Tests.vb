''' <summary>
''' Drives ALL_BUS.Form1 through xUnit facts, and each fact opens a shown form inside a Using block
''' so the form is disposed afterwards. The helpers find controls by name across nested containers
''' and raise the picture's click through the protected OnClick. Another helper closes a modal
''' message box from a timer, and one inspects a button's stored Click handlers through the
''' nonpublic Events list. The facts cover the startup state, revealing the list by clicking the
''' picture, copying a selection into the title, message-box captions, and the browsing buttons.
''' </summary>
Public Class Form1Tests

    Private Shared Function Started() As ALL_BUS.Form1
        Dim form As New ALL_BUS.Form1()
        ' Show is needed because Visible reads false for every control on a form that was never
        ' shown, which would make the visibility assertions meaningless.
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' Passing True searches nested containers too, and indexing (0) throws when nothing
        ' matches, so a renamed control fails with an index error rather than a null.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub ClickPicture(form As Form)
        ' PictureBox offers no PerformClick, so Control's protected OnClick is invoked by
        ' reflection to raise Click as a user click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Find(Of PictureBox)(form, "PictureBox1"), {EventArgs.Empty})
    End Sub

    ' Closes the message box that a click opens and returns its caption.
    Private Shared Function CaptionOfBoxFrom(button As Button) As String
        Dim caption As String = Nothing
        ' The modal box blocks PerformClick but keeps pumping messages, so the timer still ticks
        ' and takes the first open form that is not Form1 as the box.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           If Not TypeOf open Is ALL_BUS.Form1 Then
                                               ' Stopping first keeps a later tick from closing
                                               ' some other form.
                                               timer.Stop()
                                               caption = open.Text
                                               open.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return caption
    End Function

    ' Mono's WebBrowser has no engine here, so a browsing button's only trace is its Click handler.
    Private Shared Function HasClickHandler(button As Button) As Boolean
        ' Events is protected on Component, and ClickEvent is the static key under which Control
        ' stores Click handlers in that list.
        Dim events = CType(GetType(ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(button), ComponentModel.EventHandlerList)
        ' The indexer yields Nothing when no handler was ever added under that key.
        Return events(GetType(Control).GetField("ClickEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)) IsNot Nothing
    End Function

    <Fact>
    Public Sub StartListsTheEightSitesHiddenBehindTheWelcomePanel()
        Using form = Started()
            Dim list = Find(Of ComboBox)(form, "ComboBox_주소")
            Assert.Equal({"서울버스검색1", "서울버스검색2", "경기도버스검색", "인천버스검색", "부산버스검색", "대구버스검색", "광주버스검색", "대전버스검색"}, list.Items.Cast(Of String)())
            Assert.False(list.Visible)
            Assert.True(Find(Of Panel)(form, "Panel1").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnThePictureOpensTheList()
        Using form = Started()
            ClickPicture(form)
            Assert.False(Find(Of Panel)(form, "Panel1").Visible)
            Assert.True(Find(Of ComboBox)(form, "ComboBox_주소").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PickPutsTheSiteInTheTitleAndHidesTheList()
        Using form = Started()
            Dim list = Find(Of ComboBox)(form, "ComboBox_주소")
            For Each site In {"서울버스검색2", "대전버스검색"}
                ' The list is opened again on each pass because the previous pick hid it.
                ClickPicture(form)
                ' Setting SelectedItem raises the selection handler at once, so the title and
                ' visibility can be checked on the next line.
                list.SelectedItem = site
                Assert.Equal(site, form.Text)
                Assert.False(list.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ButtonsShowTheirMessageBoxes()
        Using form = Started()
            Assert.Equal("설명서", CaptionOfBoxFrom(Find(Of Button)(form, "Button_설명")))
            Assert.Equal("예제개발 모임", CaptionOfBoxFrom(Find(Of Button)(form, "Btn_후원")))
        End Using
    End Sub

    <Fact>
    Public Sub BrowsingButtonsAreReachableAndWithNoPageDoNothing()
        Using form = Started()
            For Each name In {"btn_ref", "Btn_rev", "Btn_fwd"}
                Dim button = Find(Of Button)(form, name)
                Assert.True(HasClickHandler(button), name)
                ' GetChildAtPoint returns the topmost child at the button's centre, so this proves
                ' no sibling covers it.
                Assert.Same(button, form.GetChildAtPoint(New Drawing.Point(button.Left + button.Width \ 2, button.Top + button.Height \ 2)))
                button.PerformClick()
                ' An unchanged title after the click shows the handler had no effect while no page
                ' is loaded.
                Assert.Equal("garvorix.kr", form.Text)
            Next
        End Using
    End Sub
End Class
