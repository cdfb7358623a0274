<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program's own start, as My.MyApplication runs it.
Friend Class StartProbe
    Inherits FamilyBirthdays.My.MyApplication

    ''' <summary>
    ''' Runs the startup's form creation without starting the message loop.
    ''' </summary>
    Function CreatedMainForm() As Form
        OnCreateMainForm()
        Return MainForm
    End Function
End Class

''' <summary>
''' Checks that startup shows the default Mainform with its title and a PictureBox1 image.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartOpensMainformWithTitleAndCrest()
        ' Clears the default instance, so the one startup creates is new.
        MyProject.Forms.Mainform = Nothing
        Dim main As Form = New StartProbe().CreatedMainForm()
        main.Show()
        Assert.Same(MyProject.Forms.Mainform, main)
        Assert.True(main.Visible)
        Assert.Equal("BribeBex' Birthday's Utility", main.Text)
        Assert.NotNull(MyProject.Forms.Mainform.PictureBox1.Image)
        main.Close()
    End Sub

End Class
