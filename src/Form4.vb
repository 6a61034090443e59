''' <summary>
''' Codes of the current case. Form1.Button3_Click shows this window through the default instance
''' and ticks the boxes of the codes listed in Form1.ListBox1. The box texts are the code names
''' that Form1 compares.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Rewrites Form1.ListBox1 with the ticked codes in box order and stores them for the case.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.ListBox1.Items.Clear()
        For Each box As CheckBox In {CheckBox1, CheckBox2, CheckBox3, CheckBox4}
            If box.Checked Then
                Form1.ListBox1.Items.Add(box.Text)
            End If
        Next
        Form1.memorizza_normative()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
