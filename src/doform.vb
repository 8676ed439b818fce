''' <summary>
''' Shows donation and contact details through link labels, each of which either opens a web page in
''' the default browser or copies text to the clipboard. Each click handler ends by marking its link
''' visited and setting the visited color to black, so a used link looks different from an unused
''' one. The Load handler swaps the label texts and window caption for English ones unless the
''' current culture name is exactly "ko-KR", so the designer texts serve as the Korean version.
''' </summary>
Public Class doform
    Private Sub lnkPaypal_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPaypal.LinkClicked
        ' Passing a URL to Process.Start hands it to the shell, which opens the page in the
        ' default browser rather than inside this form.
        System.Diagnostics.Process.Start("https://www.paypal.me/exampledonor")
        lnkPaypal.LinkVisited = True
        lnkPaypal.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkKakaoID_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKakaoID.LinkClicked
        ' The label text is copied exactly as displayed.
        Clipboard.SetText(lnkKakaoID.Text)
        lnkKakaoID.LinkVisited = True
        lnkKakaoID.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkKakaoBank_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKakaoBank.LinkClicked
        ' Replace removes every hyphen, so the copied account number is digits only, e.g.
        ' "123-45-678" becomes "12345678".
        Clipboard.SetText(Replace(lnkKakaoBank.Text, "-", ""))
        lnkKakaoBank.LinkVisited = True
        lnkKakaoBank.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkWooriBank_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWooriBank.LinkClicked
        Clipboard.SetText(Replace(lnkWooriBank.Text, "-", ""))
        lnkWooriBank.LinkVisited = True
        lnkWooriBank.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkPhone_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPhone.LinkClicked
        ' The phone number is stripped of hyphens in the same way as the account numbers.
        Clipboard.SetText(Replace(lnkPhone.Text, "-", ""))
        lnkPhone.LinkVisited = True
        lnkPhone.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkEmail_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEmail.LinkClicked
        Clipboard.SetText(lnkEmail.Text)

        ' This is the only handler that confirms the copy with a message, and its language follows
        ' the same exact "ko-KR" test used in Load.
        If System.Globalization.CultureInfo.CurrentCulture.Name = "ko-KR" Then
            MsgBox("메일주소가 클립보드로 복사되었습니다.")
        Else
            MsgBox("E-mail address has been copied to clipboard.")
        End If

        lnkEmail.LinkVisited = True
        lnkEmail.VisitedLinkColor = Color.Black
    End Sub

    Private Sub doform_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The comparison is exact, so a neutral "ko" culture also gets the English texts.
        If System.Globalization.CultureInfo.CurrentCulture.Name <> "ko-KR" Then
            lblPaypal.Text = "Donate via Paypal (Go to Paypal Website)"
            lblKakaoID.Text = "KakaoTalk ID and NaverPay ID (Copy to Clipboard)"
            lblKakaoBank.Text = "Kakao-Bank Account Number (Copy to Clipboard)"
            lblWooriBank.Text = "Woori-Bank Account Number (Copy to Clipboard)"
            lblQRcode.Text = "KakaoPay QR Code(1,000 Won)"
            lblPhoneNum.Text = "Phone Number (Copy to Clipboard)"
            lblName.Text = "Name : 길동 홍 (Gildong Hong)"
            Me.Text = "Donate Information"
            lblEmail.Text = "E-mail"
            lnkUrlCopy.Text = "Copy URL"
            lblYoutube.Text = "Youtube Channel. Subscribe and Thumbs up."
        End If
    End Sub

    Private Sub lnkUrlCopy_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUrlCopy.LinkClicked
        ' A fixed address is copied, so lnkUrlCopy's own text can be translated without changing
        ' what lands on the clipboard.
        Clipboard.SetText("https://qr.kakaopay.com/example")
        lnkUrlCopy.LinkVisited = True
        lnkUrlCopy.VisitedLinkColor = Color.Black
    End Sub

    Private Sub lnkYoutube_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkYoutube.LinkClicked
        Process.Start("https://www.youtube.com/channel/UCexamplechannel/")
        ' The same address is also placed on the clipboard so it can be pasted after the browser
        ' opens.
        Clipboard.SetText("https://www.youtube.com/channel/UCexamplechannel/")
        lnkYoutube.LinkVisited = True
        lnkYoutube.VisitedLinkColor = Color.Black
    End Sub
End Class
