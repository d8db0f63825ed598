''' <summary>
''' Runs the four-tile colour puzzle: shuffling the tiles, flipping pairs of them, and repainting
''' with a win check. The form's click handlers call js1cblev1 for two neighbour pairs and then
''' js1fnLev1. The Load and Random menu handlers call js1rLev1, which colours the tiles, sets the
''' b1flState to b4flState flags from those colours and then calls js1fnLev1. Those flags are the
''' shared state js1fnLev1 paints from, with a light background counting as true.
''' </summary>
Friend Module MJerichoStatesL1
    ''' <summary>
    ''' Repaints each tile from its flag: true gives a light background with dark text, and false
    ''' gives a dark background with light text. The flag message appears once all four flags are
    ''' true.
    ''' </summary>
    Public Sub js1fnLev1()
        '#86002b
        '#f1edee

        If Not JerichoStatesL1.ShowHelperToolStripMenuItem.Text = "Hide Helper" Then
            ' Moves the helper panel far off the form whenever the menu does not read "Hide
            ' Helper".
            JerichoStatesL1.Panel1.Location = New Point(-1000, -1000)

        End If

        If b1flState Then
            JerichoStatesL1.b1.BackColor = Color.FromArgb(241, 237, 238)
            JerichoStatesL1.b1.ForeColor = Color.FromArgb(134, 0, 43)

        Else
            JerichoStatesL1.b1.BackColor = Color.FromArgb(134, 0, 43)
            JerichoStatesL1.b1.ForeColor = Color.FromArgb(241, 237, 238)
        End If

        If b2flState Then
            JerichoStatesL1.b2.BackColor = Color.FromArgb(241, 237, 238)
            JerichoStatesL1.b2.ForeColor = Color.FromArgb(134, 0, 43)

        Else
            JerichoStatesL1.b2.BackColor = Color.FromArgb(134, 0, 43)
            JerichoStatesL1.b2.ForeColor = Color.FromArgb(241, 237, 238)
        End If

        If b3flState Then
            JerichoStatesL1.b3.BackColor = Color.FromArgb(241, 237, 238)
            JerichoStatesL1.b3.ForeColor = Color.FromArgb(134, 0, 43)

        Else
            JerichoStatesL1.b3.BackColor = Color.FromArgb(134, 0, 43)
            JerichoStatesL1.b3.ForeColor = Color.FromArgb(241, 237, 238)
        End If

        If b4flState Then
            JerichoStatesL1.b4.BackColor = Color.FromArgb(241, 237, 238)
            JerichoStatesL1.b4.ForeColor = Color.FromArgb(134, 0, 43)

        Else
            JerichoStatesL1.b4.BackColor = Color.FromArgb(134, 0, 43)
            JerichoStatesL1.b4.ForeColor = Color.FromArgb(241, 237, 238)
        End If
        If b1flState = True And b2flState = True And b3flState = True And b4flState = True Then
            MessageBox.Show("You have solved the puzzle " & vbNewLine & vbNewLine &
                 "The FLAG : " & "'" & flName & "'", "Congrats You Solved this Puzzle .")
        End If

    End Sub
    ''' <summary>
    ''' Flips both buttons between the two colour schemes, and any colour other than exactly dark
    ''' counts as light and turns dark. Sender1 flips the same way whatever Sender's colour was. For
    ''' example, clicking b1 runs (b1,b2) and then (b1,b3), so b1 flips twice and b2 and b3 once
    ''' each: b1 dark, b2 light, b3 dark becomes b1 dark, b2 dark, b3 light.
    ''' </summary>
    Public Sub js1cblev1(ByRef Sender As Button, ByRef Sender1 As Button)
        If Sender.BackColor = Color.FromArgb(134, 0, 43) Then
            Sender.BackColor = Color.FromArgb(241, 237, 238)
            Sender.ForeColor = Color.FromArgb(134, 0, 43)

            If Sender1.BackColor = Color.FromArgb(134, 0, 43) Then
                Sender1.BackColor = Color.FromArgb(241, 237, 238)
                Sender1.ForeColor = Color.FromArgb(134, 0, 43)
            Else
                Sender1.BackColor = Color.FromArgb(134, 0, 43)
                Sender1.ForeColor = Color.FromArgb(241, 237, 238)
            End If

        Else
            Sender.BackColor = Color.FromArgb(134, 0, 43)
            Sender.ForeColor = Color.FromArgb(241, 237, 238)

            If Sender1.BackColor = Color.FromArgb(134, 0, 43) Then
                Sender1.BackColor = Color.FromArgb(241, 237, 238)
                Sender1.ForeColor = Color.FromArgb(134, 0, 43)
            Else
                Sender1.BackColor = Color.FromArgb(134, 0, 43)
                Sender1.ForeColor = Color.FromArgb(241, 237, 238)
            End If

        End If


    End Sub
    ''' <summary>
    ''' Colours only the form's direct children whose runtime type is exactly Button, then sets the
    ''' flags from the result and repaints.
    ''' </summary>
    Public Sub js1rLev1()
        Dim ctrl As Control
        Dim r1 As New Random
        Dim r2 As New Random
        Dim list As New List(Of Integer)
        For Each ctrl In JerichoStatesL1.Controls
            Select Case ctrl.GetType.ToString
                Case "System.Windows.Forms.Button"
                    Dim num As Integer

                    ' The list holds the values already used in the current pair, and clearing it
                    ' at two starts a new pair.
                    If list.Count >= 2 Then
                        list.Clear()
                    End If

                    ' Next(0, 2) returns 0 or 1, and the loop redraws until the value differs from
                    ' the one already in the pair. In each consecutive pair of buttons, one
                    ' therefore ends dark (0) and the other light (1).
                    num = r1.Next(0, 2)

                    Do While list.Contains(num)
                        num = r2.Next(0, 2)
                    Loop
                    list.Add(num)

                    If num Mod 2 = 0 Then
                        ctrl.BackColor = Color.FromArgb(134, 0, 43)
                        ctrl.ForeColor = Color.FromArgb(241, 237, 238)
                    Else
                        ctrl.BackColor = Color.FromArgb(241, 237, 238)
                        ctrl.ForeColor = Color.FromArgb(134, 0, 43)
                    End If


            End Select

        Next
        ' Each flag is true when the shuffle left that tile with a light background.
        b1flState = (JerichoStatesL1.b1.BackColor = Color.FromArgb(241, 237, 238))
        b2flState = (JerichoStatesL1.b2.BackColor = Color.FromArgb(241, 237, 238))
        b3flState = (JerichoStatesL1.b3.BackColor = Color.FromArgb(241, 237, 238))
        b4flState = (JerichoStatesL1.b4.BackColor = Color.FromArgb(241, 237, 238))

        js1fnLev1()
    End Sub
End Module
