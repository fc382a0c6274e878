<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class doform
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPaypal = New System.Windows.Forms.Label()
        Me.lnkPaypal = New System.Windows.Forms.LinkLabel()
        Me.lblKakaoID = New System.Windows.Forms.Label()
        Me.lnkKakaoID = New System.Windows.Forms.LinkLabel()
        Me.lblWooriBank = New System.Windows.Forms.Label()
        Me.lnkWooriBank = New System.Windows.Forms.LinkLabel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lnkKakaoBank = New System.Windows.Forms.LinkLabel()
        Me.lblKakaoBank = New System.Windows.Forms.Label()
        Me.lnkPhone = New System.Windows.Forms.LinkLabel()
        Me.lblPhoneNum = New System.Windows.Forms.Label()
        Me.lnkEmail = New System.Windows.Forms.LinkLabel()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblQRcode = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPaypal
        '
        Me.lblPaypal.AutoSize = True
        Me.lblPaypal.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPaypal.Location = New System.Drawing.Point(25, 20)
        Me.lblPaypal.Name = "lblPaypal"
        Me.lblPaypal.Size = New System.Drawing.Size(349, 15)
        Me.lblPaypal.TabIndex = 0
        Me.lblPaypal.Text = "페이팔 기부 링크 (클릭시 페이팔 홈페이지로 이동)"
        '
        'lnkPaypal
        '
        Me.lnkPaypal.AutoSize = True
        Me.lnkPaypal.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkPaypal.Location = New System.Drawing.Point(25, 40)
        Me.lnkPaypal.Name = "lnkPaypal"
        Me.lnkPaypal.Size = New System.Drawing.Size(220, 15)
        Me.lnkPaypal.TabIndex = 1
        Me.lnkPaypal.TabStop = True
        Me.lnkPaypal.Text = "https://www.paypal.me/exampledonee"
        '
        'lblKakaoID
        '
        Me.lblKakaoID.AutoSize = True
        Me.lblKakaoID.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblKakaoID.Location = New System.Drawing.Point(25, 80)
        Me.lblKakaoID.Name = "lblKakaoID"
        Me.lblKakaoID.Size = New System.Drawing.Size(394, 15)
        Me.lblKakaoID.TabIndex = 2
        Me.lblKakaoID.Text = "카카오톡 및 네이버페이 아이디 (클릭시 클립보드로 복사)"
        '
        'lnkKakaoID
        '
        Me.lnkKakaoID.AutoSize = True
        Me.lnkKakaoID.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkKakaoID.Location = New System.Drawing.Point(25, 100)
        Me.lnkKakaoID.Name = "lnkKakaoID"
        Me.lnkKakaoID.Size = New System.Drawing.Size(80, 15)
        Me.lnkKakaoID.TabIndex = 3
        Me.lnkKakaoID.TabStop = True
        Me.lnkKakaoID.Text = "sampleid"
        '
        'lblWooriBank
        '
        Me.lblWooriBank.AutoSize = True
        Me.lblWooriBank.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblWooriBank.Location = New System.Drawing.Point(25, 140)
        Me.lblWooriBank.Name = "lblWooriBank"
        Me.lblWooriBank.Size = New System.Drawing.Size(359, 15)
        Me.lblWooriBank.TabIndex = 4
        Me.lblWooriBank.Text = "우리은행 계좌번호 (클릭시 숫자만 클립보드로 복사)"
        '
        'lnkWooriBank
        '
        Me.lnkWooriBank.AutoSize = True
        Me.lnkWooriBank.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkWooriBank.Location = New System.Drawing.Point(25, 160)
        Me.lnkWooriBank.Name = "lnkWooriBank"
        Me.lnkWooriBank.Size = New System.Drawing.Size(127, 15)
        Me.lnkWooriBank.TabIndex = 5
        Me.lnkWooriBank.TabStop = True
        Me.lnkWooriBank.Text = "1000-000-000000"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName.Location = New System.Drawing.Point(25, 377)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(97, 15)
        Me.lblName.TabIndex = 6
        Me.lblName.Text = "이름 : 홍길동"
        '
        'lnkKakaoBank
        '
        Me.lnkKakaoBank.AutoSize = True
        Me.lnkKakaoBank.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkKakaoBank.Location = New System.Drawing.Point(25, 220)
        Me.lnkKakaoBank.Name = "lnkKakaoBank"
        Me.lnkKakaoBank.Size = New System.Drawing.Size(127, 15)
        Me.lnkKakaoBank.TabIndex = 8
        Me.lnkKakaoBank.TabStop = True
        Me.lnkKakaoBank.Text = "3333-00-0000000"
        '
        'lblKakaoBank
        '
        Me.lblKakaoBank.AutoSize = True
        Me.lblKakaoBank.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblKakaoBank.Location = New System.Drawing.Point(25, 200)
        Me.lblKakaoBank.Name = "lblKakaoBank"
        Me.lblKakaoBank.Size = New System.Drawing.Size(147, 15)
        Me.lblKakaoBank.TabIndex = 7
        Me.lblKakaoBank.Text = "카카오뱅크 계좌번호"
        '
        'lnkPhone
        '
        Me.lnkPhone.AutoSize = True
        Me.lnkPhone.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkPhone.Location = New System.Drawing.Point(25, 280)
        Me.lnkPhone.Name = "lnkPhone"
        Me.lnkPhone.Size = New System.Drawing.Size(111, 15)
        Me.lnkPhone.TabIndex = 12
        Me.lnkPhone.TabStop = True
        Me.lnkPhone.Text = "010-0000-0000"
        '
        'lblPhoneNum
        '
        Me.lblPhoneNum.AutoSize = True
        Me.lblPhoneNum.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPhoneNum.Location = New System.Drawing.Point(25, 260)
        Me.lblPhoneNum.Name = "lblPhoneNum"
        Me.lblPhoneNum.Size = New System.Drawing.Size(52, 15)
        Me.lblPhoneNum.TabIndex = 11
        Me.lblPhoneNum.Text = "연락처"
        '
        'lnkEmail
        '
        Me.lnkEmail.AutoSize = True
        Me.lnkEmail.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lnkEmail.Location = New System.Drawing.Point(25, 340)
        Me.lnkEmail.Name = "lnkEmail"
        Me.lnkEmail.Size = New System.Drawing.Size(199, 15)
        Me.lnkEmail.TabIndex = 14
        Me.lnkEmail.TabStop = True
        Me.lnkEmail.Text = "donate@sample.example"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Font = New System.Drawing.Font("Gulim", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(25, 320)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(52, 15)
        Me.lblEmail.TabIndex = 13
        Me.lblEmail.Text = "이메일"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.kakao_1000
        Me.PictureBox1.Location = New System.Drawing.Point(458, 51)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(354, 357)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'lblQRcode
        '
        Me.lblQRcode.AutoSize = True
        Me.lblQRcode.Font = New System.Drawing.Font("Gulim", 11.25!)
        Me.lblQRcode.Location = New System.Drawing.Point(455, 20)
        Me.lblQRcode.Name = "lblQRcode"
        Me.lblQRcode.Size = New System.Drawing.Size(203, 15)
        Me.lblQRcode.TabIndex = 16
        Me.lblQRcode.Text = "카카오페이 QR코드(1,000원)"
        '
        'doform
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(826, 426)
        Me.Controls.Add(Me.lblQRcode)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lnkEmail)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.lnkPhone)
        Me.Controls.Add(Me.lblPhoneNum)
        Me.Controls.Add(Me.lnkKakaoBank)
        Me.Controls.Add(Me.lblKakaoBank)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lnkWooriBank)
        Me.Controls.Add(Me.lblWooriBank)
        Me.Controls.Add(Me.lnkKakaoID)
        Me.Controls.Add(Me.lblKakaoID)
        Me.Controls.Add(Me.lnkPaypal)
        Me.Controls.Add(Me.lblPaypal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "doform"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "프로그램 후원 계좌 안내"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPaypal As System.Windows.Forms.Label
    Friend WithEvents lnkPaypal As System.Windows.Forms.LinkLabel
    Friend WithEvents lblKakaoID As System.Windows.Forms.Label
    Friend WithEvents lnkKakaoID As System.Windows.Forms.LinkLabel
    Friend WithEvents lblWooriBank As System.Windows.Forms.Label
    Friend WithEvents lnkWooriBank As System.Windows.Forms.LinkLabel
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lnkKakaoBank As System.Windows.Forms.LinkLabel
    Friend WithEvents lblKakaoBank As System.Windows.Forms.Label
    Friend WithEvents lnkPhone As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPhoneNum As System.Windows.Forms.Label
    Friend WithEvents lnkEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblQRcode As System.Windows.Forms.Label
End Class
