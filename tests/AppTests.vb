''' <summary>
''' Checks that the resources expose 21 loadable bitmaps and that running the application shows them
''' in Form1, inspecting the form from a timer once the message loop runs.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub EveryResourceBitmapLoads()
        ' Only static non-public Bitmap properties are counted, so other resource types do not
        ' affect the 21.
        Dim properties = GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(21, properties.Count)
        For Each p In properties
            Assert.IsType(Of Bitmap)(p.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub StartShowsTheBitmapsInTheMainForm()
        Dim main As Form = Nothing
        Dim images As New List(Of Image)
        Dim closer As New Timer With {.Interval = 500}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    main = Application.OpenForms(0)
                                    ' Assumes the panel is the main form's first control.
                                    images.AddRange(main.Controls(0).Controls.OfType(Of PictureBox)().Select(Function(box) box.Image))
                                    main.Close()
                                End Sub
        Dim app As New My.MyApplication
        AddHandler app.Startup, Sub() closer.Start()
        ' Run blocks until the main form closes, so the asserts are reached only after the tick
        ' handler closes it.
        app.Run(New String() {})
        Assert.IsType(Of Form1)(main)
        Assert.Equal(21, images.Where(Function(image) image IsNot Nothing).Count())
    End Sub
End Class
