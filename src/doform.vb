' A donation-details form whose link labels either open a web page or copy their own text to the
' clipboard, and then show themselves as visited in black. Copied account and phone numbers have
' their hyphens removed first. The load handler and the email handler both test whether the
' current culture name is exactly "ko-KR" to choose between Korean and English text.
Imports System.Globalization

Public Class doform

    Private Sub lnkPaypal_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPaypal.LinkClicked
        Process.Start("https://www.paypal.me/exampledonee")
        ' Every handler ends with this same pair of lines, which draws the link in black from then
        ' on.
        lnkPaypal.LinkVisited = True
        lnkPaypal.VisitedLinkColor = Color.Black
    End Sub
    Private Sub lnkKakaoID_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkKakaoID.LinkClicked
        ' The text is copied as shown, with hyphens kept, unlike the number links below.
        Clipboard.SetText(lnkKakaoID.Text)
        lnkKakaoID.LinkVisited = True
        lnkKakaoID.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkWooriBank_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkWooriBank.LinkClicked
        ' Replace removes every hyphen, so "123-45-678" is copied as "12345678"; the label's own
        ' text is left unchanged.
        Clipboard.SetText(Replace(lnkWooriBank.Text, "-", ""))
        lnkWooriBank.LinkVisited = True
        lnkWooriBank.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkKakaoBank_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkKakaoBank.LinkClicked
        Clipboard.SetText(Replace(lnkKakaoBank.Text, "-", ""))
        lnkKakaoBank.LinkVisited = True
        lnkKakaoBank.VisitedLinkColor = Color.Black
    End Sub
    Private Sub lnkPhone_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPhone.LinkClicked
        Clipboard.SetText(Replace(lnkPhone.Text, "-", ""))
        lnkPhone.LinkVisited = True
        lnkPhone.VisitedLinkColor = Color.Black
    End Sub
    Private Sub lnkEmail_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkEmail.LinkClicked
        Clipboard.SetText(lnkEmail.Text)
        ' The match is exact, so "ko" or any other culture name gets the English message.
        If CultureInfo.CurrentCulture.Name = "ko-KR" Then
            MsgBox("메일주소가 클립보드로 복사되었습니다.")
        Else
            MsgBox("E-mail address has been copied to clipboard.")
        End If
        lnkEmail.LinkVisited = True
        lnkEmail.VisitedLinkColor = Color.Black
    End Sub

    Private Sub doform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Under "ko-KR" the labels and title keep the text they already have; any other culture
        ' gets these English strings.
        If CultureInfo.CurrentCulture.Name <> "ko-KR" Then
            lblPaypal.Text = "Donate via Paypal (Go to Paypal Website)"
            lblKakaoID.Text = "KakaoTalk ID and NaverPay ID (Copy to Clipboard)"
            lblWooriBank.Text = "Woori-Bank Account Number (Copy to Clipboard)"
            lblKakaoBank.Text = "Kakao-Bank Account Number (Copy to Clipboard)"
            lblQRcode.Text = "KakaoPay QR Code"
            lblPhoneNum.Text = "Phone Number (Copy to Clipboard)"
            lblName.Text = "Name : 길동 홍 (Gildong Hong)"
            Me.Text = "Donate Information"
            lblEmail.Text = "E-mail"
        End If
    End Sub
End Class
