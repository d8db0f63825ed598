''' <summary>
''' The matching game, written once: up to ten pictures from My.Resources, each with a drop-down of
''' the candidate answers, and a Check button. The nine matching screens inherit it and give only
''' their pictures and answer key.
''' </summary>
Public Class frmmatch

    Private key() As String

    Private Function Pictures() As PictureBox()
        Return {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9, PictureBox10}
    End Function

    Private Function Choices() As ComboBox()
        Return {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox9, ComboBox10}
    End Function

    ''' <summary>
    ''' Shows the pictures in order, each with the answer that matches it in the key. Every
    ''' drop-down offers all the answers of the screen, once each and sorted, and the rows beyond
    ''' the pictures are hidden.
    ''' </summary>
    Protected Sub SetRows(images() As Image, answers() As String)
        key = answers
        Dim candidates = answers.Distinct.OrderBy(Function(a) a).ToArray
        For i = 0 To 9
            Pictures()(i).Visible = i < images.Length
            Choices()(i).Visible = i < images.Length
            If i < images.Length Then
                Pictures()(i).Image = images(i)
                Choices()(i).Items.AddRange(candidates)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Colours are read from frmconfiguration at Load, as the scramble screens read them.
    ''' </summary>
    Private Sub frmmatch_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = frmconfiguration.BGSColor.Color
        For Each box In Choices()
            box.BackColor = frmconfiguration.LBSColor.Color
            box.ForeColor = frmconfiguration.FSColor.Color
        Next
    End Sub

    ''' <summary>
    ''' Says how many pictures are matched rightly and, when some are not, which ones, counted
    ''' from 1 in reading order. A row with nothing chosen counts as wrong.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim wrong As New List(Of Integer)
        For i = 0 To key.Length - 1
            If CStr(Choices()(i).SelectedItem) <> key(i) Then wrong.Add(i + 1)
        Next
        Dim said = (key.Length - wrong.Count) & " of " & key.Length & " right"
        If wrong.Count > 0 Then said &= vbCrLf & "Wrong: " & String.Join(", ", wrong)
        MsgBox(said)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Frmmain.Show()
        Me.Hide()
    End Sub

End Class
