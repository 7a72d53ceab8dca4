' Drives Form1 as the program builds it: boxes filled, buttons clicked, results read.
Public Class Form1Tests

    Private Shared Function Box(form As Form, name As String) As TextBox
        ' The string indexer only searches the form's direct child controls, so each named box
        ' must sit directly on the form.
        Return CType(form.Controls(name), TextBox)
    End Function

    Private Shared Function NewForm(radius As String, stepOver As String, cusp As String) As 残高行距计算.Form1
        Dim form As New 残高行距计算.Form1()
        ' The form is shown so that its window exists, which the start test checks through
        ' Visible.
        form.Show()
        Box(form, "TxtToolRadius").Text = radius
        Box(form, "TxtStepOver").Text = stepOver
        Box(form, "TxtCuspHeight").Text = cusp
        Return form
    End Function

    ' Clicks the button and closes whatever message box it opens; tells whether one opened.
    Private Shared Function ClickClosingMessageBox(form As Form, button As String) As Boolean
        Dim shown = False
        ' The timer ticks on the UI thread while the modal message box runs its own message loop,
        ' so it can close that box. Leaving the Using block disposes the timer once PerformClick
        ' returns.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        ' The forms are copied to a list first because closing a
                                        ' form changes Application.OpenForms while it is being
                                        ' enumerated.
                                        For Each other As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            ' Any open form other than the tested one counts as
                                            ' the message box.
                                            If other IsNot form Then shown = True : other.Close()
                                        Next
                                    End Sub
            closer.Start()
            CType(form.Controls(button), Button).PerformClick()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub StartShowsTheWindowWithItsIcon()
        Using form = NewForm("", "", "")
            Assert.True(form.Visible)
            Assert.StartsWith("残高-行距计算", form.Text)
            Assert.Equal(16, form.Icon.Width)
        End Using
    End Sub

    <Fact>
    Public Sub StepToCuspGivesTheoreticalAndActualCusp()
        ' The expected values match r − √(r² − (s/2)²): 5 − √(25 − 9) = 1. The actual cusp is
        ' three times that, 3.
        Using form = NewForm("5", "6", "")
            CType(form.Controls("StepToCusp"), Button).PerformClick()
            Assert.Equal("1", Box(form, "TxtCuspHeight").Text)
            Assert.Equal("3", Box(form, "TxtCuspHeightActual").Text)
            Box(form, "TxtStepOver").Text = ""
            ' An empty step-over opens a message box and leaves the earlier cusp value of 1 in
            ' place.
            Assert.True(ClickClosingMessageBox(form, "StepToCusp"))
            Assert.Equal("1", Box(form, "TxtCuspHeight").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CuspToStepGivesStepOver()
        Using form = NewForm("5", "", "1")
            CType(form.Controls("CuspToStep"), Button).PerformClick()
            Assert.Equal("6", Box(form, "TxtStepOver").Text)
            Box(form, "TxtCuspHeight").Text = "abc"
            Assert.True(ClickClosingMessageBox(form, "CuspToStep"))
            Assert.Equal("6", Box(form, "TxtStepOver").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ActualCuspIsThreeTimesAndZeroForNoNumber()
        Using form = NewForm("", "", "0.5")
            ' No button is clicked here, so the actual cusp must update as soon as the cusp box
            ' changes: 0.5 × 3 = 1.5.
            Assert.Equal("1.5", Box(form, "TxtCuspHeightActual").Text)
            Box(form, "TxtCuspHeight").Text = "abc"
            Assert.Equal("0", Box(form, "TxtCuspHeightActual").Text)
        End Using
    End Sub

    <Fact>
    Public Sub StepOverOfAtLeastTheDiameterIsRefused()
        ' A step-over of 10 equals the diameter, 2 × 5, so it is refused and the cusp box keeps 7.
        Using form = NewForm("5", "10", "7")
            Assert.True(ClickClosingMessageBox(form, "StepToCusp"))
            Assert.Equal("7", Box(form, "TxtCuspHeight").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CuspOfAtLeastTheRadiusIsRefused()
        ' A cusp of 10 is at least the radius of 5, so the step-over box keeps 7.
        Using form = NewForm("5", "7", "10")
            Assert.True(ClickClosingMessageBox(form, "CuspToStep"))
            Assert.Equal("7", Box(form, "TxtStepOver").Text)
        End Using
    End Sub
End Class
