''' <summary>
''' Drives Form1 through its compress and decompress buttons and checks the text boxes. Text must
''' come back unchanged, sizes must follow the chosen encoding, and a wrong passphrase or prefix
''' must leave the upper box empty instead of raising an error.
''' </summary>
Public Class CompressionTests
    Const Paragraph As String = "Grüße aus Köln, señor: ça va? Ελληνικά и русский текст."

    ' Compresses the text, empties the upper box and decompresses again.
    Private Function RoundTrip(ByVal form As Form1, ByVal text As String) As String
        form.txt_Uncompressed.Text = text
        form.cmd_Compress.PerformClick()
        ' Emptying the box first means a returned text can only have come from decompressing.
        form.txt_Uncompressed.Clear()
        form.cmd_Decompress.PerformClick()
        Return form.txt_Uncompressed.Text
    End Function

    <Fact>
    Sub TextWithNonAsciiLettersComesBack()
        Using form = ShownForm1()
            Assert.Equal(Paragraph, RoundTrip(form, Paragraph))
            Assert.NotEqual(Paragraph, form.txt_Compressed.Text)
        End Using
    End Sub

    <Fact>
    Sub ChosenEncodingSetsTheSizes()
        Using form = ShownForm1()
            RoundTrip(form, "plain text")
            Assert.Equal("10", form.txt_UnCompressed_Size.Text)
            ' One byte per compressed character is expected here; under UTF-16 each character
            ' takes two, so the 10 characters become 20 bytes and the compressed size doubles.
            Assert.Equal(form.txt_Compressed.Text.Length, CInt(form.txt_Compressed_Size.Text))
            form.cbo_Encoding.Text = "UTF-16"
            Assert.Equal("plain text", RoundTrip(form, "plain text"))
            Assert.Equal("20", form.txt_UnCompressed_Size.Text)
            Assert.Equal(2 * form.txt_Compressed.Text.Length, CInt(form.txt_Compressed_Size.Text))
        End Using
    End Sub

    <Fact>
    Sub PassphraseRoundTripsAndAWrongOneGivesNothing()
        Using form = ShownForm1()
            RoundTrip(form, Paragraph)
            Dim plain As String = form.txt_Compressed.Text
            ClickOn(form.chk_use_encryption)
            Assert.Equal(Paragraph, RoundTrip(form, Paragraph))
            Assert.NotEqual(plain, form.txt_Compressed.Text)
            ' The compressed text still holds what the earlier passphrase encrypted, so
            ' decompressing with another one must give an empty box.
            form.txt_Passphrase.Text = "wrong_word"
            form.cmd_Decompress.PerformClick()
            Assert.Equal("", form.txt_Uncompressed.Text)
        End Using
    End Sub

    <Fact>
    Sub PrefixAndSuffixWrapTheCompressedText()
        Using form = ShownForm1()
            ClickOn(form.chk_Use_Prefix_Suffix)
            Assert.Equal(Paragraph, RoundTrip(form, Paragraph))
            Assert.StartsWith("<COMPRESSED>", form.txt_Compressed.Text)
            Assert.EndsWith("</COMPRESSED>", form.txt_Compressed.Text)
            ' The compressed text keeps the old prefix, which no longer matches, so decompressing
            ' yields nothing.
            form.txt_Prefix.Text = "<OTHER_TEXT>"
            form.cmd_Decompress.PerformClick()
            Assert.Equal("", form.txt_Uncompressed.Text)
        End Using
    End Sub

    <Fact>
    Sub RatioBelowOneShowsTheBarAtTheTruncatedPercentage()
        Using form = ShownForm1()
            form.txt_Uncompressed.Text = String.Concat(Enumerable.Repeat("the same words again ", 50))
            form.cmd_Compress.PerformClick()
            ' If the sizes were 120 and 1050, the ratio is about 0.114 and the bar must show 11,
            ' because Int truncates and does not round.
            Dim ratio As Double = CInt(form.txt_Compressed_Size.Text) / CInt(form.txt_UnCompressed_Size.Text)
            Assert.Equal(ratio.ToString, form.txt_Compression_Ratio.Text)
            Assert.True(ratio < 1)
            Assert.True(form.pgb_Compressed_Percentage.Visible)
            Assert.Equal(CInt(Int(ratio * 100)), form.pgb_Compressed_Percentage.Value)
            ' The bar must stay hidden for a short text, which outgrows itself once compressed,
            ' and for an empty one, whose size is zero.
            For Each uncompressed In {"short", ""}
                form.txt_Uncompressed.Text = uncompressed
                form.cmd_Compress.PerformClick()
                Assert.False(form.pgb_Compressed_Percentage.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Sub StartingCompressedTextDecompressesToNothing()
        Using form = ShownForm1()
            form.cmd_Decompress.PerformClick()
            Assert.Equal("", form.txt_Uncompressed.Text)
        End Using
    End Sub
End Class
