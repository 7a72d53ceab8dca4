''' <summary>
''' Converts between step-over and cusp height for a ball tool of the given radius. Each button
''' reads the text boxes, rejects non-numeric or out-of-range input with a message, then writes the
''' other value. Writing the cusp height box fires its TextChanged handler, which refreshes the
''' derived box.
''' </summary>
Public Class Form1

    Private Sub StepToCusp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StepToCusp.Click
        Dim ToolRadius As Single
        Dim StepOver As Single
        Try
            ' Implicit Text-to-Single conversion throws on non-numeric text, which the Catch turns
            ' into a message and an early exit.
            ToolRadius = TxtToolRadius.Text
            StepOver = TxtStepOver.Text
        Catch ex As Exception
            MsgBox("请输入数字")
            Exit Sub
        End Try

        ' A step of at least the diameter would make the square root argument zero or negative.
        If StepOver >= ToolRadius * 2 Then
            MsgBox("行距必须小于刀具直径")
            Exit Sub
        End If
        ' Chord geometry: R=5, step 6 gives 5 - sqrt(25 - 9) = 1.
        TxtCuspHeight.Text = ToolRadius - ((ToolRadius ^ 2 - (StepOver / 2) ^ 2) ^ 0.5)
    End Sub


    Private Sub CuspToStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuspToStep.Click
        Dim CuspHeight As Single
        Dim ToolRadius As Single
        Try
            ToolRadius = TxtToolRadius.Text
            CuspHeight = TxtCuspHeight.Text
        Catch ex As Exception
            MsgBox("请输入数字")
            Exit Sub
        End Try

        ' This rejects a cusp height at or beyond the radius, checked before the square root.
        If CuspHeight >= ToolRadius Then
            MsgBox("残高必须小于刀具半径")
            Exit Sub
        End If
        ' Inverse of the step-to-cusp formula: R=5, cusp 1 gives sqrt(40 - 4) = 6.
        TxtStepOver.Text = (8 * ToolRadius * CuspHeight - 4 * (CuspHeight ^ 2)) ^ 0.5
    End Sub

    Private Sub TxtCuspHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCuspHeight.TextChanged
        Try
            ' Also runs when a button writes the cusp height; non-numeric text shows 0.
            TxtCuspHeightActual.Text = CDbl(TxtCuspHeight.Text) * 3
        Catch ex As Exception
            TxtCuspHeightActual.Text = 0
        End Try

    End Sub
End Class
