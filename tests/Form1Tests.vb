''' <summary>
''' Checks Form1's window behaviour apart from compressing: title and icon, the swap and clear
''' buttons, the option check boxes and their boxes, the live character count and each box's context
''' menu.
''' </summary>
Public Class Form1Tests
    <Fact>
    Sub WindowOpensWithItsIconAndTitle()
        Using form = ShownForm1()
            Assert.NotNull(form.Icon)
            Assert.Equal("Text Compressor V1.0", form.Text)
        End Using
    End Sub

    <Fact>
    Sub SwapCopiesTheCompressedBoxIntoTheUpperOne()
        Using form = ShownForm1()
            form.txt_Compressed.Text = "lower"
            ' Button1 copies the lower box into the upper one and leaves the lower one as it was.
            form.Button1.PerformClick()
            Assert.Equal("lower", form.txt_Uncompressed.Text)
            Assert.Equal("lower", form.txt_Compressed.Text)
        End Using
    End Sub

    <Fact>
    Sub ClearButtonsEmptyTheirBoxAndItsSizes()
        Using form = ShownForm1()
            ' Compressing first fills both boxes and their sizes, so each clear has something to
            ' empty.
            form.cmd_Compress.PerformClick()
            ClickOn(form.cmd_Clear_Uncompressed)
            Assert.Equal("", form.txt_Uncompressed.Text)
            Assert.Equal("", form.txt_UnCompressed_Size.Text)
            ' Clearing the upper box must leave the lower one untouched.
            Assert.NotEqual("", form.txt_Compressed.Text)
            ClickOn(form.cmd_Clear_Compressed)
            Assert.Equal("", form.txt_Compressed.Text)
            Assert.Equal("", form.txt_Compressed_Size.Text)
            Assert.Equal("", form.txt_Compression_Ratio.Text)
        End Using
    End Sub

    <Fact>
    Sub OptionCheckBoxesEnableAndWhitenTheirBoxes()
        Using form = ShownForm1()
            Dim governs As New Dictionary(Of CheckBox, TextBox()) From {
                {form.chk_Use_Prefix_Suffix, {form.txt_Prefix, form.txt_Suffix}},
                {form.chk_use_encryption, {form.txt_Passphrase}}}
            ' Each check box starts unticked, so the first click ticks it and the second clears
            ' it; its boxes are checked after each click.
            For Each check In governs.Keys
                For Each ticked In {True, False}
                    ClickOn(check)
                    For Each box In governs(check)
                        Assert.Equal(ticked, box.Enabled)
                        Assert.Equal(If(ticked, Color.White, Color.LightGray), box.BackColor)
                    Next
                Next
            Next
        End Using
    End Sub

    <Fact>
    Sub TypingShowsTheLiveCharacterCount()
        Using form = ShownForm1()
            form.txt_Uncompressed.Text = "Grüße"
            ' Five is the character count, not the UTF-8 byte count, which would be seven.
            Assert.Equal("5", form.txt_UnCompressed_Size.Text)
        End Using
    End Sub

    <Fact>
    Sub ContextMenusActOnTheirOwnBox()
        Using form = ShownForm1()
            ' Runs twice with the boxes' roles swapped, so each box's own menu is tested and the
            ' other box shows it was not touched.
            For Each boxes In {New TextBox() {form.txt_Uncompressed, form.txt_Compressed}, New TextBox() {form.txt_Compressed, form.txt_Uncompressed}}
                Dim box As TextBox = boxes(0), other As TextBox = boxes(1), items As ToolStripItemCollection = box.ContextMenuStrip.Items
                Assert.Null(box.ContextMenu) 'a right click opens the strip, not Mono's own menu
                box.Text = "own"
                other.Text = "other"
                items(3).PerformClick() 'Select all
                Assert.Equal("own", box.SelectedText)
                items(2).PerformClick() 'Cut
                Assert.Equal("", box.Text)
                ' Paste brings back the text that Cut put on the clipboard, and Undo then reverts
                ' that paste.
                items(1).PerformClick() 'Paste
                Assert.Equal("own", box.Text)
                items(5).PerformClick() 'Undo
                Assert.Equal("", box.Text)
                box.Text = "own"
                items(4).PerformClick() 'Clear
                Assert.Equal("", box.Text)
                Assert.Equal("other", other.Text)
            Next
        End Using
    End Sub
End Class
