' Drives a form that converts the text in one box into compressed text in another and back, by
' handing the text and the chosen options to a clsCompressedString object. Each compress or
' decompress click builds a fresh object from the encoding name, passphrase and prefix/suffix
' controls, so no settings carry over between clicks. The remaining handlers enable or grey out
' the option boxes as their check boxes change, keep a live character count, and send context menu
' commands to the two text boxes.
Imports System.Security.Cryptography
Imports System.Text
Public Class Form1
    'declarations
    Private DES As New TripleDESCryptoServiceProvider
    Private Hash As New MD5CryptoServiceProvider
    Private textbytes() As Byte
    Private encryptedtextbytes() As Byte
    Private rsa As New RSACryptoServiceProvider
    Private encoder As New UTF8Encoding

    ''' <summary>
    ''' Options must be assigned before the text, and results are read only after the text is set,
    ''' so the object works with the passphrase and prefix/suffix already in place.
    ''' </summary>
    Private Sub cmd_Compress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Compress.Click
        ' Compress or Encrypt procedure
        Dim objCompress As New clsCompressedString(System.Text.Encoding.GetEncoding(cbo_Encoding.Text.ToLower))

        ' When the box is unchecked, Passphrase keeps whatever value the class starts with, and
        ' any text in the passphrase box is ignored.
        If chk_use_encryption.Checked = True Then
            objCompress.Passphrase = txt_Passphrase.Text
        End If

        If chk_Use_Prefix_Suffix.Checked = True Then
            objCompress.PrefixForCompressedString = txt_Prefix.Text
            objCompress.SuffixForCompressedString = txt_Suffix.Text

        End If
        objCompress.UnCompressed = txt_Uncompressed.Text

        txt_Compressed.Text = objCompress.Compressed
        txt_UnCompressed_Size.Text = objCompress.UnCompressed_Size.ToString
        txt_Compressed_Size.Text = objCompress.Compressed_Size.ToString
        txt_Compression_Ratio.Text = objCompress.Compression_Ratio.ToString
        ' The bar is shown only for a ratio in (0, 1]; for example, a ratio of 0.37 gives
        ' Int(37.0) = 37, and a ratio of 1 gives 100, which stays within Maximum.
        If objCompress.Compression_Ratio <= 1 And objCompress.Compression_Ratio > 0 Then
            pgb_Compressed_Percentage.Visible = True
            pgb_Compressed_Percentage.Maximum = 100
            ' Int truncates rather than rounds, so 0.999 shows as 99.
            pgb_Compressed_Percentage.Value = CInt(Int(objCompress.Compression_Ratio * 100))
        Else
            ' A ratio above 1 or at most 0 hides the bar, because such a value cannot be shown as
            ' a percentage between 0 and 100.
            pgb_Compressed_Percentage.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Builds the object exactly as the compress handler does, so decompression runs under the same
    ''' encoding, passphrase and prefix/suffix settings as the form currently shows.
    ''' </summary>
    Private Sub cmd_Decompress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Decompress.Click
        Dim objCompress As New clsCompressedString(System.Text.Encoding.GetEncoding(cbo_Encoding.Text.ToLower))

        If chk_use_encryption.Checked = True Then
            objCompress.Passphrase = txt_Passphrase.Text
        End If

        If chk_Use_Prefix_Suffix.Checked = True Then
            objCompress.PrefixForCompressedString = txt_Prefix.Text
            objCompress.SuffixForCompressedString = txt_Suffix.Text

        End If
        objCompress.Compressed = txt_Compressed.Text

        ' Setting this text raises TextChanged, which writes the string length into the size box;
        ' the next line then replaces it with the object's own size figure.
        txt_Uncompressed.Text = objCompress.UnCompressed
        ' Only the uncompressed size is refreshed here; the compressed size and ratio boxes keep
        ' their values from the last compress.
        txt_UnCompressed_Size.Text = objCompress.UnCompressed_Size.ToString

    End Sub

    Private Sub cmd_Clear_Uncompressed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Clear_Uncompressed.Click
        ' Emptying the box raises TextChanged, which writes "0" into the size box; the next line
        ' then blanks it again.
        Me.txt_Uncompressed.Text = String.Empty
        Me.txt_UnCompressed_Size.Text = String.Empty

    End Sub

    Private Sub cmd_Clear_Compressed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Clear_Compressed.Click
        Me.txt_Compressed.Text = String.Empty
        Me.txt_Compressed_Size.Text = String.Empty
        Me.txt_Compression_Ratio.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Reads Checked after the click has already toggled it, so the prefix and suffix boxes follow
    ''' the new state.
    ''' </summary>
    Private Sub chk_Use_Prefix_Suffix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Use_Prefix_Suffix.Click
        If chk_Use_Prefix_Suffix.Checked = True Then
            txt_Prefix.Enabled = True
            txt_Suffix.Enabled = True
            txt_Prefix.BackColor = Color.White
            txt_Suffix.BackColor = Color.White
        Else
            txt_Prefix.Enabled = False
            txt_Suffix.Enabled = False
            txt_Prefix.BackColor = Color.LightGray
            txt_Suffix.BackColor = Color.LightGray
        End If
    End Sub

    ''' <summary>
    ''' Reads Checked the same way to switch the passphrase box between editable and greyed out.
    ''' </summary>
    Private Sub chk_use_encryption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_use_encryption.Click
        If chk_use_encryption.Checked = True Then
            txt_Passphrase.Enabled = True
            txt_Passphrase.BackColor = Color.White
        Else
            txt_Passphrase.Enabled = False
            txt_Passphrase.BackColor = Color.LightGray
        End If
    End Sub

    ''' <summary>
    ''' Counts the characters of the string, not its encoded bytes, and runs on every edit,
    ''' including text set by other handlers.
    ''' </summary>
    Private Sub txt_Uncompressed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Uncompressed.TextChanged
        'Live character count
        Me.txt_UnCompressed_Size.Text = txt_Uncompressed.Text.Length.ToString
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MsgBox("Created By Bravario Melredor", MsgBoxStyle.Critical, "Bravario")

    End Sub

    '  Context menu handlers for the textboxes
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        txt_Uncompressed.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        txt_Uncompressed.Paste()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        txt_Uncompressed.Cut()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        txt_Uncompressed.SelectAll()
    End Sub

    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        txt_Uncompressed.Clear()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        txt_Uncompressed.Undo()
    End Sub

    ''' <summary>
    ''' Handlers whose names end in 1 belong to the compressed box's menu; the ones above act on the
    ''' uncompressed box.
    ''' </summary>
    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        txt_Compressed.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        txt_Compressed.Paste()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        txt_Compressed.Cut()
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        txt_Compressed.SelectAll()
    End Sub

    Private Sub ClearToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem1.Click
        txt_Compressed.Clear()
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        txt_Compressed.Undo()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono gives each TextBox a menu of its own, which would hide the boxes' ContextMenuStrips.
        txt_Uncompressed.ContextMenu = Nothing
        txt_Compressed.ContextMenu = Nothing
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Copies the compressed text into the uncompressed box unchanged, without decompressing
        ' it; the TextChanged handler then updates the character count.
        txt_Uncompressed.Text = txt_Compressed.Text

    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txt_Compressed.Text = ""
        txt_Uncompressed.Text = ""
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
