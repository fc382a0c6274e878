Imports System.Globalization
Imports System.Reflection

' One class, so that xunit shows no two forms at once: Mono's WinForms hangs on that.
Public Class DoformTests

    ' Shows a doform under the culture, so that doform_Load runs as it does at the start.
    Private Shared Function ShowForm(culture As String) As doform
        ' The culture is set before the form is constructed and shown, so the Load handler reads
        ' it; it stays set on the test thread until the next ShowForm call changes it.
        CultureInfo.CurrentCulture = New CultureInfo(culture)
        Dim f As New doform()
        f.Show()
        Return f
    End Function

    ' Raises the link's LinkClicked as a click does, so the Handles clauses of doform.vb run.
    Private Shared Function Click(f As doform, name As String) As LinkLabel
        Dim lnk = CType(f.Controls(name), LinkLabel)
        ' OnLinkClicked is protected, so it is reached by reflection; the event argument carries
        ' the label's first link, as a real click on it would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(lnk, {New LinkLabelLinkClickedEventArgs(lnk.Links(0))})
        Return lnk
    End Function

    <Fact>
    Public Sub LoadKeepsKoreanOnlyForKoKR()
        Using f = ShowForm("ko-KR")
            Assert.Equal("프로그램 후원 계좌 안내", f.Text)
            Assert.Equal("이메일", f.Controls("lblEmail").Text)
        End Using
        ' Under the neutral "ko" culture the form stays in English, so only the full name ko-KR
        ' switches it to Korean.
        Using f = ShowForm("ko")
            Assert.Equal("Donate Information", f.Text)
            Assert.Equal("E-mail", f.Controls("lblEmail").Text)
            Assert.Equal("KakaoPay QR Code", f.Controls("lblQRcode").Text)
        End Using
    End Sub

    <Fact>
    Public Sub QRCodeShowsResourceImage()
        Using f = ShowForm("en-US")
            Dim box = CType(f.Controls("PictureBox1"), PictureBox)
            Assert.NotNull(box.Image)
            ' Checking the size ties the test to this particular resource image, not just to some
            ' image being loaded.
            Assert.Equal(New Size(354, 357), box.Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub KakaoIDCopiesAndMarksVisited()
        Using f = ShowForm("en-US")
            Dim lnk = Click(f, "lnkKakaoID")
            Assert.Equal("sampleid", Clipboard.GetText())
            Assert.True(lnk.LinkVisited)
            Assert.Equal(Color.Black, lnk.VisitedLinkColor)
        End Using
    End Sub

    <Fact>
    Public Sub NumbersAreCopiedWithoutHyphens()
        Using f = ShowForm("en-US")
            ' Each click replaces the clipboard text, so each assertion checks only the click just
            ' before it.
            Click(f, "lnkWooriBank")
            Assert.Equal("1000000000000", Clipboard.GetText())
            Click(f, "lnkKakaoBank")
            Assert.Equal("3333000000000", Clipboard.GetText())
            Dim lnk = Click(f, "lnkPhone")
            Assert.Equal("01000000000", Clipboard.GetText())
            Assert.True(lnk.LinkVisited)
        End Using
    End Sub

    ' Clicks the e-mail link and returns what the modal message box said, closing it.
    Private Shared Function EmailMessage(culture As String) As String
        Dim said As String = Nothing
        ' The message box is modal, so Click does not return until it closes; the timer's ticks
        ' still run inside the box's message loop and close it from there.
        Using f = ShowForm(culture), t As New Timer With {.Interval = 200}
            AddHandler t.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        ' A message box is recognised by its private msgbox_text field; open forms
                        ' without that field, such as the doform itself, are passed over.
                        Dim field = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If field IsNot Nothing Then
                            ' Stopping first keeps a later tick from reading a box that is already
                            ' closing.
                            t.Stop()
                            said = CStr(field.GetValue(box))
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            t.Start()
            Dim lnk = Click(f, "lnkEmail")
            Assert.Equal("donate@sample.example", Clipboard.GetText())
            Assert.True(lnk.LinkVisited)
        End Using
        ' Stays Nothing if no open form with that field was found before the click returned.
        Return said
    End Function

    <Fact>
    Public Sub EmailCopiesAndSaysSoInTheFormLanguage()
        Assert.Equal("메일주소가 클립보드로 복사되었습니다.", EmailMessage("ko-KR"))
        Assert.Equal("E-mail address has been copied to clipboard.", EmailMessage("en-US"))
    End Sub
End Class
