<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' One test a job of the donation dialog: the real doform is shown, so doform_Load runs, and its
' links are clicked the way LinkLabel itself raises LinkClicked.
Public Class DoformTests
    Implements IDisposable

    ''' <summary>
    ''' Captures the culture in effect when the test instance is built; Dispose puts it back so a
    ''' culture set by ShowUnder does not carry into the next test.
    ''' </summary>
    Private ReadOnly savedCulture As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private form As doform

    ''' <summary>
    ''' The culture is set before the form is constructed and shown, because Show raises Load and
    ''' the captions checked below depend on the culture at that moment.
    ''' </summary>
    Private Sub ShowUnder(culture As String)
        Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        form = New doform()
        form.Show()
    End Sub

    ''' <summary>
    ''' Finds only direct children of the form by their Name, so a control nested in a container
    ''' would not be found here.
    ''' </summary>
    Private Function Link(name As String) As LinkLabel
        Return DirectCast(form.Controls(name), LinkLabel)
    End Function

    ''' <summary>
    ''' Reflection calls the protected OnLinkClicked with the label's first link, which raises
    ''' LinkClicked with the same arguments a real click would, so no mouse or focus is needed.
    ''' </summary>
    Private Sub Click(name As String)
        Dim target = Link(name)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(target, New Object() {New LinkLabelLinkClickedEventArgs(target.Links(0))})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        Thread.CurrentThread.CurrentCulture = savedCulture
    End Sub

    <Fact>
    Public Sub KoreanCultureKeepsDesignerCaptionsAndShowsQrPicture()
        ShowUnder("ko-KR")
        Assert.Equal("프로그램 후원 계좌 안내", form.Text)
        Assert.Equal("카카오톡 및 네이버페이 아이디 (클릭시 클립보드로 복사)", form.Controls("lblKakaoID").Text)
        Assert.Equal("URL복사", form.Controls("lnkUrlCopy").Text)
        Dim picture = DirectCast(form.Controls("picQRcode"), PictureBox).Image
        Assert.NotNull(picture)
        Assert.Equal(Global.PeldaVik.My.Resources.Resources.kakao_1000.Size, picture.Size)
    End Sub

    <Theory>
    <InlineData("en-US")>
    <InlineData("ko")>
    Public Sub OtherCulturesGetEnglishCaptionsAndKeepTheDetails(culture As String)
        ShowUnder(culture)
        Assert.Equal("Donate Information", form.Text)
        Assert.Equal("KakaoTalk ID and NaverPay ID (Copy to Clipboard)", form.Controls("lblKakaoID").Text)
        Assert.Equal("Copy URL", form.Controls("lnkUrlCopy").Text)
        Assert.Equal("exampleid", Link("lnkKakaoID").Text)
        Assert.Equal("1234-56-7890123", Link("lnkKakaoBank").Text)
        Assert.Equal("donate@mail.example", Link("lnkEmail").Text)
    End Sub

    <Fact>
    Public Sub PaymentDetailsAreCopiedWithoutDashes()
        ShowUnder("ko-KR")
        ' Each pair is a link name and the clipboard text expected after clicking it; for example,
        ' 1234-56-7890123 is expected as 1234567890123.
        For Each expected In {({"lnkKakaoID", "exampleid"}), ({"lnkKakaoBank", "1234567890123"}),
                              ({"lnkWooriBank", "1002000000000"}), ({"lnkPhone", "01000000000"})}
            Click(expected(0))
            Assert.Equal(expected(1), Clipboard.GetText())
            ' A click should also mark the link visited and leave its visited color black.
            Assert.True(Link(expected(0)).LinkVisited)
            Assert.Equal(Color.Black, Link(expected(0)).VisitedLinkColor)
        Next
    End Sub

    <Fact>
    Public Sub EmailIsCopiedAndConfirmed()
        ShowUnder("en-US")
        Dim confirmed = False
        ' The e-mail click is expected to open a modal confirmation that blocks Click; this timer
        ' still ticks inside that modal loop, closes the first open form other than the dialog
        ' under test, and records that it found one, so Click can return.
        Dim closer As New System.Windows.Forms.Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms
                                        If open IsNot form Then
                                            confirmed = True
                                            open.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Click("lnkEmail")
        closer.Dispose()
        Assert.True(confirmed)
        Assert.Equal("donate@mail.example", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub CopyUrlCopiesTheKakaoPayAddress()
        ShowUnder("ko-KR")
        Click("lnkUrlCopy")
        Assert.Equal("https://qr.kakaopay.com/example", Clipboard.GetText())
    End Sub
End Class
