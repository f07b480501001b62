Imports Xunit

Public Class TranscoderTests

    Private Function ShownTranscoder() As Form1
        Dim transcoder As New Form1
        transcoder.Show()
        Return transcoder
    End Function

    <Fact>
    Public Sub ASecondTranscoderDecodesWhatTheFirstEncoded()
        Dim original As String = "first line" & vbCrLf & "zweite Zeile: äöü ß"
        Using first As Form1 = ShownTranscoder(), second As Form1 = ShownTranscoder()
            first.tab.SelectedTab = first.encoder
            first.encode_source.Text = original
            first.btnencode.PerformClick()
            Assert.NotEqual(original, first.encode_target.Text)
            Assert.NotEmpty(Convert.FromBase64String(first.encode_target.Text))

            second.decode_source.Text = first.encode_target.Text
            second.btndecode.PerformClick()
            Assert.Equal(original, second.decode_target.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("not encoded text")>
    <InlineData("AAAAAAAAAAAAAAAAAAAAAA==")>
    Public Sub DecodeGivesNothingForTextTheEncoderDidNotMake(ByVal text As String)
        Using transcoder As Form1 = ShownTranscoder()
            transcoder.decode_target.Text = "earlier result"
            transcoder.decode_source.Text = text
            transcoder.btndecode.PerformClick()
            Assert.Equal("", transcoder.decode_target.Text)
        End Using
    End Sub
End Class
