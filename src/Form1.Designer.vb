<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btn_ref = New System.Windows.Forms.Button()
        Me.Button_설명 = New System.Windows.Forms.Button()
        Me.Btn_rev = New System.Windows.Forms.Button()
        Me.Btn_fwd = New System.Windows.Forms.Button()
        Me.ComboBox_주소 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_후원 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 40)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(480, 707)
        '
        'btn_ref
        '
        Me.btn_ref.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btn_ref.Location = New System.Drawing.Point(0, -3)
        Me.btn_ref.Name = "btn_ref"
        Me.btn_ref.Size = New System.Drawing.Size(81, 47)
        Me.btn_ref.TabIndex = 1
        Me.btn_ref.Text = "Ref."
        '
        'Button_설명
        '
        Me.Button_설명.Location = New System.Drawing.Point(391, -3)
        Me.Button_설명.Name = "Button_설명"
        Me.Button_설명.Size = New System.Drawing.Size(89, 47)
        Me.Button_설명.TabIndex = 3
        Me.Button_설명.Text = "설 명"
        '
        'Btn_rev
        '
        Me.Btn_rev.Location = New System.Drawing.Point(77, -3)
        Me.Btn_rev.Name = "Btn_rev"
        Me.Btn_rev.Size = New System.Drawing.Size(81, 47)
        Me.Btn_rev.TabIndex = 4
        Me.Btn_rev.Text = "<<"
        '
        'Btn_fwd
        '
        Me.Btn_fwd.Location = New System.Drawing.Point(156, -3)
        Me.Btn_fwd.Name = "Btn_fwd"
        Me.Btn_fwd.Size = New System.Drawing.Size(81, 47)
        Me.Btn_fwd.TabIndex = 5
        Me.Btn_fwd.Text = ">>"
        '
        'ComboBox_주소
        '
        Me.ComboBox_주소.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_주소.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_주소.Location = New System.Drawing.Point(3, 50)
        Me.ComboBox_주소.Name = "ComboBox_주소"
        Me.ComboBox_주소.Size = New System.Drawing.Size(234, 51)
        Me.ComboBox_주소.TabIndex = 6
        Me.ComboBox_주소.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Btn_후원)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(126, 189)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 280)
        '
        'Btn_후원
        '
        Me.Btn_후원.Location = New System.Drawing.Point(193, 2)
        Me.Btn_후원.Name = "Btn_후원"
        Me.Btn_후원.Size = New System.Drawing.Size(46, 35)
        Me.Btn_후원.TabIndex = 6
        Me.Btn_후원.Text = "후"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(12, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(216, 37)
        Me.Label4.Text = "cafe.naver.com/elvelix"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(-3, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(225, 37)
        Me.Label2.Text = "My Cafe:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(9, 137)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(228, 37)
        Me.Label5.Text = "또 멀 만들었을까요?"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(39, 188)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(154, 78)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(3, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(225, 37)
        Me.Label3.Text = "My Home Page:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(225, 37)
        Me.Label1.Text = "garvorix.kr"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(192.0!, 192.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(480, 750)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ComboBox_주소)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Btn_fwd)
        Me.Controls.Add(Me.Btn_rev)
        Me.Controls.Add(Me.Button_설명)
        Me.Controls.Add(Me.btn_ref)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "garvorix.kr"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_ref As System.Windows.Forms.Button
    Friend WithEvents Button_설명 As System.Windows.Forms.Button
    Public WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Btn_rev As System.Windows.Forms.Button
    Friend WithEvents Btn_fwd As System.Windows.Forms.Button
    Friend WithEvents ComboBox_주소 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Btn_후원 As System.Windows.Forms.Button

End Class
