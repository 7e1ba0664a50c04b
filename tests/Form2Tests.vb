Imports Xunit

''' <summary>
''' Each test disposes its own Form2 through Using, even when an assertion fails.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub ShownDialogCarriesTheRumbleImage()
        Using form As New Form2()
            form.Show()
            Assert.NotNull(form.cmdrumble.Image)
            ' Only the size is compared, so any image matching rumble1's dimensions passes.
            Assert.Equal(Global.Configurator.My.Resources.rumble1.Size, form.cmdrumble.Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub RumbleSetsTheThreeGainsAndLeavesTheOthers()
        Using form As New Form2()
            form.Show()
            form.cmdrumble.PerformClick()
            Assert.Equal("5.0", form.force7.Text)
            Assert.Equal("5.0", form.force9.Text)
            Assert.Equal("5.0", form.force11.Text)
            Assert.Equal("1.0", form.force1.Text)
            Assert.Equal("1.0", form.force5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DoneClosesTheDialogAndKeepsTypedValues()
        Using form As New Form2()
            Dim showings = 0
            Dim phaseShown As String = Nothing
            ' BeginInvoke defers the body until the dialog's message loop runs; the first showing
            ' types 90 then clicks Done, and the second records force14.
            AddHandler form.Shown, Sub() form.BeginInvoke(New System.Action(
                Sub()
                    showings += 1
                    If showings = 1 Then form.force14.Text = "90" Else phaseShown = form.force14.Text
                    form.cmd_done.PerformClick()
                End Sub))
            ' Done makes ShowDialog return Cancel and leaves the dialog hidden rather than
            ' disposed, so the second ShowDialog reuses the same controls.
            Assert.Equal(System.Windows.Forms.DialogResult.Cancel, form.ShowDialog())
            Assert.False(form.Visible)
            form.ShowDialog()
            Assert.Equal("90", phaseShown)
        End Using
    End Sub

    <Fact>
    Public Sub SpinnerHoldsATypedValueAtItsMaximum()
        Using form As New Form2()
            form.Show()
            form.force12.Text = "25000"
            ' Reading Value parses the typed 25000 and clamps it to 10000.
            Assert.Equal(10000D, form.force12.Value)
        End Using
    End Sub
End Class
