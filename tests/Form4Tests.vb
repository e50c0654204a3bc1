''' <summary>
''' The jobs of the sound window, through Form4 as the program shows it, and the bitmaps of My.Resources.
''' </summary>
Public Class Form4Tests

    ''' <summary>
    ''' Callers own the returned form: the Using blocks dispose it, and in the accept test Button16
    ''' closes it instead.
    ''' </summary>
    Private Shared Function ShownForm() As Form4
        Dim form As New Form4()
        ' Showing the form makes its buttons visible, which PerformClick needs before it will
        ' raise Click.
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartsWithFireChosen()
        Using form As Form4 = ShownForm()
            Assert.Equal("Звуки", form.Text)
            Assert.Equal("fire", form.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachSoundButtonChoosesItsCaptionAndTheLastClickWins()
        Using form As Form4 = ShownForm()
            Dim buttons() As Button = {form.Button2, form.Button3, form.Button4, form.Button5, form.Button6,
                form.Button7, form.Button8, form.Button9, form.Button10, form.Button11, form.Button12,
                form.Button13, form.Button14, form.Button15}
            ' Each click must put that button's own caption into Label2, so the check compares
            ' against Text, not a fixed string.
            For Each button As Button In buttons
                button.PerformClick()
                Assert.Equal(button.Text, form.Label2.Text)
            Next
            ' Re-clicking Button15 and then Button3 shows that only the latest click decides
            ' Label2.
            form.Button15.PerformClick()
            Assert.Equal("SLR1", form.Label2.Text)
            form.Button3.PerformClick()
            Assert.Equal("AMRBozar", form.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OriginalFirePutsBackFire()
        Using form As Form4 = ShownForm()
            ' Button7 first moves Label2 off "fire", so Button1 is seen actually resetting it.
            form.Button7.PerformClick()
            form.Button1.PerformClick()
            Assert.Equal("fire", form.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AcceptClosesTheWindowKeepingTheChoice()
        ' Not in a Using block, because Button16 disposes the form; Label2 is still read
        ' afterwards.
        Dim form As Form4 = ShownForm()
        form.Button12.PerformClick()
        form.Button16.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.Equal("Minigun", form.Label2.Text)
    End Sub

    <Fact>
    Public Sub ResourcesHoldBulletAndWhiteBitmaps()
        Assert.IsType(Of Bitmap)(My.Resources.bullet)
        Assert.IsType(Of Bitmap)(My.Resources.white)
    End Sub
End Class
