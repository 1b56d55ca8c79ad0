Imports TorneRen

Public Class TorneRenTests

    <Fact>
    Sub ControlArrayHoldsTheDefaultTestFormsControlsInOrder()
        ' Gets the project's default TestForm instance, which is created on first access and
        ' reused.
        Dim f = TorneRen.My.MyProject.Forms.TestForm
        ' Assert.Equal compares the arrays element by element, so both the order and the exact
        ' controls must match.
        Assert.Equal({f.CheckBox1, f.CheckBox2, f.CheckBox3, f.CheckBox4, f.CheckBox5, f.CheckBox6, f.CheckBox7, f.CheckBox8}, myCheckBoxen1)
        Assert.Equal({f.CheckBox9, f.CheckBox10, f.CheckBox11, f.CheckBox12, f.CheckBox13, f.CheckBox14, f.CheckBox15, f.CheckBox16}, myCheckBoxen2)
        Assert.Equal({f.InBox1, f.InBox2, f.InBox3, f.InBox4, f.InBox5, f.InBox6, f.InBox7, f.InBox8}, myInBox1)
        Assert.Equal({f.InBox9, f.InBox10, f.InBox11, f.InBox12, f.InBox13, f.InBox14, f.InBox15, f.InBox16}, myInBox2)
        Assert.Equal({f.txtch1, f.txtch2}, myChannel)
    End Sub

    <Fact>
    Sub RunShowsTestFormAndReturnsOnceItIsClosed()
        Dim app = TorneRen.My.MyProject.Application
        Dim f = TorneRen.My.MyProject.Forms.TestForm
        Dim shown = False
        Assert.NotNull(Settings.Default)
        ' Records whether the form is visible once it first appears, then closes it so that the
        ' running application can end.
        AddHandler f.Shown, Sub(sender, e)
                                shown = f.Visible
                                f.Close()
                            End Sub
        ' The empty array passes no command-line arguments. This call blocks until the closing
        ' started in the Shown handler ends the run.
        app.Run({})
        Assert.True(shown)
        ' Closing a form that was shown without being modal disposes it, and this line checks for
        ' that.
        Assert.True(f.IsDisposed)
    End Sub
End Class
