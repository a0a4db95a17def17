'Ogni test parte da impostazioni azzerate e da istanze predefinite nuove dei form.
Public Class ICWTests
    Implements IDisposable

    ''' <summary>
    ''' The ICW default instance, shown in the constructor; every test except the first drives this
    ''' same instance.
    ''' </summary>
    Private ReadOnly Wizard As FoxOs.ICW

    Public Sub New()
        ' Reset runs before Show so settings saved by an earlier test don't carry into this one.
        MySettings.Default.Reset()
        Wizard = MyProject.Forms.ICW
        Wizard.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a default form to Nothing disposes it, so the next access builds a new one.
        MyProject.Forms.ICW = Nothing
        MyProject.Forms.ICW2 = Nothing
        MyProject.Forms.Form1 = Nothing
    End Sub

    Private Sub Pick(ByVal swatch As PictureBox)
        ' OnClick is protected, so reflection raises the swatch's Click handlers as a user click
        ' would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(swatch, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub OpensOnTealWhateverBackHolds()
        ' The constructor's instance is dropped so that the next access builds a new ICW after
        ' Back is set to Blue.
        MyProject.Forms.ICW = Nothing
        MySettings.Default.Back = "Blue"
        MyProject.Forms.ICW.Show()
        Assert.Equal(Color.Teal, MyProject.Forms.ICW.BackColor)
    End Sub

    <Fact>
    Public Sub SwatchSetsBackground()
        Pick(Wizard.PictureBox3)
        Assert.Equal(Color.DodgerBlue, Wizard.BackColor)
        Pick(Wizard.PictureBox1)
        Assert.Equal(Color.Teal, Wizard.BackColor)
    End Sub

    <Fact>
    Public Sub AvantiSavesAndMovesOn()
        Pick(Wizard.PictureBox3)
        Wizard.Button1.PerformClick()
        MySettings.Default.Reload()
        Assert.Equal("Blue", MySettings.Default.Back)
        Assert.Equal("No", MySettings.Default.ICW)
        Assert.Equal(Color.DodgerBlue, MyProject.Forms.Form1.BackColor)
        Assert.True(MyProject.Forms.ICW2.Visible)
        ' After Avanti the wizard is expected to stay open but fully transparent.
        Assert.Equal(0.0, Wizard.Opacity)
    End Sub

    <Fact>
    Public Sub AvantiIgnoresUnknownColour()
        ' Red matches no swatch, so Avanti should save nothing and leave the wizard as it is.
        Wizard.BackColor = Color.Red
        Wizard.Button1.PerformClick()
        MySettings.Default.Reload()
        Assert.Equal("Teal", MySettings.Default.Back)
        Assert.Equal("Yes", MySettings.Default.ICW)
        ' OpenForms is checked because reading MyProject.Forms.ICW2 would itself create the form.
        Assert.Empty(Application.OpenForms.OfType(Of FoxOs.ICW2)())
        Assert.Equal(1.0, Wizard.Opacity)
    End Sub
End Class
