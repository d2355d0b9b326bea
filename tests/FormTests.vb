Public Class FormTests

    ' Starts the program as its Main does; once the main form is up, hands it to act, then closes it so Run returns.
    Private Shared Function RunProgram(act As Action(Of Form1)) As Form1
        Dim app As New WindowsApplication1.My.MyApplication()
        Dim shown As Form1 = Nothing
        AddHandler app.Startup,
            Sub()
                Dim timer As New Timer With {.Interval = 300}
                AddHandler timer.Tick,
                    Sub()
                        timer.Stop()
                        shown = CType(app.OpenForms(0), Form1)
                        act(shown)
                        shown.Close()
                    End Sub
                timer.Start()
            End Sub
        app.Run(New String() {})
        Return shown
    End Function

    ' Clicks the picture, closes the message box that follows, and returns its caption and what bcdedit stored
    ' (Nothing when it could not write the store).
    Private Shared Function ClickAndReadStore(pick As Func(Of Form1, PictureBox), Optional store As String = Nothing) As String()
        If store Is Nothing Then store = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BCD_STORE", store)
        Dim caption As String = Nothing
        RunProgram(
            Sub(form)
                Dim closer As New Timer With {.Interval = 300}
                AddHandler closer.Tick,
                    Sub()
                        For Each open As Form In Application.OpenForms
                            If open IsNot form Then
                                closer.Stop()
                                caption = open.Text
                                open.Close()
                                Exit For
                            End If
                        Next
                    End Sub
                closer.Start()
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pick(form), {EventArgs.Empty})
                closer.Stop()
            End Sub)
        Return {caption, If(IO.File.Exists(store), IO.File.ReadAllText(store).Trim(), Nothing)}
    End Function

    ' A store in a folder that does not exist, so bcdedit fails as it does without administrator rights.
    Private Shared Function UnwritableStore() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString(), "store")
    End Function

    <Fact>
    Public Sub StartShowsForm1WithItsImages()
        Dim form As Form1 = RunProgram(Sub(f)
                                       End Sub)
        Assert.NotNull(form)
        Assert.Equal("AlriVik Switch Boot", form.Text)
        Assert.NotNull(form.BackgroundImage)
        Assert.NotNull(form.PictureBox1.BackgroundImage)
        Assert.NotNull(form.PictureBox2.BackgroundImage)
    End Sub

    <Fact>
    Public Sub LegacyClickSetsLegacyPolicy()
        Assert.Equal({"Success", "{default} bootmenupolicy legacy"}, ClickAndReadStore(Function(f) f.PictureBox1))
        Assert.Equal({"Error", Nothing}, ClickAndReadStore(Function(f) f.PictureBox1, UnwritableStore()))
    End Sub

    <Fact>
    Public Sub MetroClickSetsStandardPolicy()
        Assert.Equal({"Success", "{default} bootmenupolicy standard"}, ClickAndReadStore(Function(f) f.PictureBox2))
        Assert.Equal({"Error", Nothing}, ClickAndReadStore(Function(f) f.PictureBox2, UnwritableStore()))
    End Sub
End Class
