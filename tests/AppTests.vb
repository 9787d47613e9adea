''' <summary>
''' Checks that the application starts with Form1 as its main form and leaves no open forms once it
''' closes. Also checks that every listed image resource loads as a Bitmap under both the default
''' and a French culture. Run's message loop blocks the test thread, so the form is closed from an
''' Application.Idle handler.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub RunShowsForm1AndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Dim closeMainForm As EventHandler =
            Sub()
                ' Idle fires repeatedly, and the null check on shown makes the handler close only
                ' once.
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    shown.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeMainForm
        Try
            Call New My.MyApplication().Run(New String() {})
        Finally
            ' This runs even if Run throws, so the handler cannot close forms in later tests.
            RemoveHandler Application.Idle, closeMainForm
        End Try
        Assert.IsType(Of Cloud_C__.Form1)(shown)
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub EveryResourceIsABitmapInAnyCulture()
        For Each culture In {Nothing, New Globalization.CultureInfo("fr-FR")}
            My.Resources.Culture = culture
            For Each image In {My.Resources.about, My.Resources.if_add_134224, My.Resources.if_Compile_1049932,
                               My.Resources.if_compile_92606, My.Resources.if_Document_add_2202269,
                               My.Resources.if_Document_add_2202269__1_, My.Resources.if_Document_add_2202269__1_1,
                               My.Resources.if_Document_add_2202269__3_, My.Resources.if_file_add_48761,
                               My.Resources.if_new10_216291, My.Resources.if_play_126575,
                               My.Resources.if_run_1167975__1_, My.Resources.if_run_1167975__3_,
                               My.Resources.if_run_build_file_9450}
                Assert.IsType(Of Bitmap)(image)
            Next
        Next
        ' Resetting to Nothing keeps later tests on the default culture lookup.
        My.Resources.Culture = Nothing
    End Sub
End Class
