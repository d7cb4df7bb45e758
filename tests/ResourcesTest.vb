''' <summary>
''' Sets the resource culture to French, then checks that every picture and sound still loads,
''' falling back to neutral resources where no French ones exist. Pictures must have a nonzero size,
''' and sounds must carry a WAV header.
''' </summary>
Public Class ResourcesTest

    <Fact>
    Public Sub ReadsEachPictureAndSoundFallingBackToNeutral()
        My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Try
            For Each picture As Bitmap In {My.Resources.portee180, My.Resources.tab180, My.Resources.griv180, My.Resources.plan5}
                Assert.True(picture.Width > 0 AndAlso picture.Height > 0)
            Next
            For Each sound As Stream In {My.Resources.la440, My.Resources.CHECKBAS, My.Resources.CHECKTT}
                ' A WAV file holds "RIFF" in bytes 0 to 3, the chunk size in bytes 4 to 7 and
                ' "WAVE" in bytes 8 to 11, so 12 bytes cover both tags.
                Dim header = New BinaryReader(sound).ReadBytes(12)
                Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(header, 0, 4))
                Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(header, 8, 4))
            Next
        Finally
            ' Setting the culture back to Nothing makes later lookups use the current UI culture
            ' again, so other tests are not affected.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
