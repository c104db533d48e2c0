' Copies text from eighteen text boxes into labels on customhomepage, with one TextChanged handler
' per box that overwrites one label's Text with the box's whole current text, empty text included.
' The handlers share no state and need no call order. Boxes map to labels in three blocks of six
' that repeat one shuffle: box positions 1 to 6 in a block feed label positions 3, 4, 2, 5, 1, 6
' in the matching block, so txt8b (second block, position 2) feeds lbl10.
Partial Public Class urllist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The box and label numbers often differ, so when relabelling, use the block shuffle rather
    ''' than matching digits.
    ''' </summary>
    Private Sub txt1b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl3.Text = txt1b.Text
    End Sub

    Private Sub txt2b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl4.Text = txt2b.Text
    End Sub

    Private Sub txt3b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl2.Text = txt3b.Text
    End Sub

    Private Sub txt4b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl5.Text = txt4b.Text
    End Sub

    Private Sub txt5b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl1.Text = txt5b.Text
    End Sub

    Private Sub txt6b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl6.Text = txt6b.Text
    End Sub

    Private Sub txt7b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl9.Text = txt7b.Text
    End Sub

    Private Sub txt8b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl10.Text = txt8b.Text
    End Sub

    Private Sub txt9b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl8.Text = txt9b.Text
    End Sub

    Private Sub txt10b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl11.Text = txt10b.Text
    End Sub

    Private Sub txt11b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl7.Text = txt11b.Text
    End Sub

    Private Sub txt12b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl12.Text = txt12b.Text
    End Sub

    Private Sub txt13b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl15.Text = txt13b.Text
    End Sub

    Private Sub txt14b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl16.Text = txt14b.Text
    End Sub

    Private Sub txt15b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl14.Text = txt15b.Text
    End Sub

    Private Sub txt16b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl17.Text = txt16b.Text
    End Sub

    Private Sub txt17b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl13.Text = txt17b.Text
    End Sub

    ''' <summary>
    ''' The last position in each block maps straight across, as with txt6b and txt12b.
    ''' </summary>
    Private Sub txt18b_TextChanged(sender As Object, e As EventArgs)
        customhomepage.lbl18.Text = txt18b.Text
    End Sub
End Class
