''' <summary>
''' Form that hosts a WebBrowser and loads one of eight fixed bus-lookup pages chosen from
''' ComboBox_주소, with refresh, back and forward buttons and two message-box buttons. Form1_Load
''' fills the combo box and lays the controls out for the screen width. Clicking PictureBox1 hides
''' Panel1 and reveals the combo box. Choosing an item navigates the browser, puts the item's text
''' in the form title and hides the combo box again.
''' </summary>
Public Class Form1

    Private Sub btn_ref_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ref.Click
        WebBrowser1.Refresh()
    End Sub
   
 
    Private Sub btn_ref_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btn_ref.KeyUp

    End Sub

    Private Sub Button_설명_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_설명.Click
        MsgBox("만든이 : 예제개발 모임" & vbCrLf & "http://cafe.naver.com/elvelix" & vbCrLf & "실시간 버스위치 추적", vbOKOnly, "설명서")
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each string added here is matched word for word by a Case in
        ' ComboBox_주소_SelectedIndexChanged, so renaming one without the other leaves that choice
        ' loading nothing.
        ComboBox_주소.Items.Add("서울버스검색1")
        ComboBox_주소.Items.Add("서울버스검색2")
        ComboBox_주소.Items.Add("경기도버스검색")
        ComboBox_주소.Items.Add("인천버스검색")
        ComboBox_주소.Items.Add("부산버스검색")
        ComboBox_주소.Items.Add("대구버스검색")
        ComboBox_주소.Items.Add("광주버스검색")
        ComboBox_주소.Items.Add("대전버스검색")


        ' The layout changes only on screens exactly 240 or 480 pixels wide; any other width keeps
        ' the designer's positions. At 240 the three browser buttons share the top row at x = 0,
        ' 77 and 156, and Button_설명 is hidden.
        If Screen.PrimaryScreen.Bounds.Width = 240 Then
            Button_설명.Visible = False
            WebBrowser1.Location = New Point(0, 25)
            WebBrowser1.Size = New Size(240, 295)
            Panel1.Location = New Point(0, 25)
            Panel1.Size = New Size(240, 280)
            ComboBox_주소.Location = New Point(0, 70)
            btn_ref.Location = New Point(0, 0)
            Btn_rev.Location = New Point(77, 0)
            Btn_fwd.Location = New Point(156, 0)
        ElseIf Screen.PrimaryScreen.Bounds.Width = 480 Then
            ' On 480-wide screens the form itself is moved 52 pixels down and sized 480 by 750.
            ' Panel1 and the combo box are shifted to x = 125.
            Me.Location = New Point(0, 52)

            Me.Size = New Size(480, 750)

            WebBrowser1.Location = New Point(0, 40)
            WebBrowser1.Size = New Size(480, 707)
            Panel1.Location = New Point(125, 189)
            Panel1.Size = New Size(240, 280)
            ComboBox_주소.Location = New Point(125, 200)
        End If
 
    End Sub

    Private Sub ComboBox_주소_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_주소.SelectedIndexChanged

        ' SelectedItem is an Object compared with String literals by text. An item matching no
        ' Case leaves the current page but still retitles the form.
        Select Case ComboBox_주소.SelectedItem
            Case "서울버스검색1"

                WebBrowser1.Navigate(New Uri("http://mobile.bus.go.kr/pda/"))

            Case "서울버스검색2"

                WebBrowser1.Navigate(New Uri("http://www.bakion.com/bus"))

            Case "경기도버스검색"

                WebBrowser1.Navigate(New Uri("http://www.gbis.go.kr/pda "))

            Case "인천버스검색"

                WebBrowser1.Navigate(New Uri("http://bus.incheon.go.kr/iw/pda"))

            Case "부산버스검색"

                WebBrowser1.Navigate(New Uri("http://121.174.75.12/"))

            Case "대구버스검색"

                WebBrowser1.Navigate(New Uri("http://www.businfo.go.kr/bp "))

            Case "광주버스검색"

                WebBrowser1.Navigate(New Uri("http://wap.gjcity.net/KTF/index.php"))

            Case "대전버스검색"

                WebBrowser1.Navigate(New Uri("http://m.djits.info/pda/"))

        End Select
        ' Update only repaints the control. Navigate loads the page asynchronously, so the page
        ' may still be loading after this handler returns.
        WebBrowser1.Update()
        Me.Text = ComboBox_주소.SelectedItem
        ' PictureBox1_Click is the only shown code that makes the combo box visible again.
        ComboBox_주소.Visible = False
    End Sub

    Private Sub Label1_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.ParentChanged

    End Sub

    Private Sub Btn_rev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rev.Click
        ' GoBack returns False without navigating when there is no earlier page, and that result
        ' is ignored; GoForward below behaves the same way.
        WebBrowser1.GoBack()
    End Sub

    Private Sub Btn_fwd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_fwd.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' Nothing in the shown code shows Panel1 again once it is hidden here.
        Panel1.Hide()
        ComboBox_주소.Visible = True

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub Btn_후원_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_후원.Click
        MsgBox("간식비후원:기업(123-456789-01-234)mirero", vbOKOnly, "예제개발 모임")

    End Sub
End Class
