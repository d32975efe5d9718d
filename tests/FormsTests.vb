<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormsTests

    <Fact>
    Public Sub WipeZeroesAndDeletesListedFilesAndLogsEach()
        Dim file = IO.Path.GetTempFileName()
        Dim link = file & ".link"
        ' This path is never created, so opening it fails and it must stay in the list.
        Dim missing = file & ".missing"
        IO.File.WriteAllText(file, "secret")
        ' A hard link shares the file's data, so it still shows the overwritten bytes after the
        ' original name is deleted.
        Process.Start("ln", file & " " & link).WaitForExit()
        Dim main As New CSWiper.frmFileMinator
        main.Show()
        Dim list = CType(main.Controls("ListBox1"), ListBox)
        list.Items.AddRange({file, missing})
        CType(main.Controls("Button2"), Button).PerformClick()
        Dim details = Application.OpenForms("frmDetails")
        Dim log = details.Controls("TextBox1").Text
        details.Close()
        main.Close()
        Assert.False(IO.File.Exists(file))
        Assert.Equal({missing}, list.Items.Cast(Of String)())
        ' "secret" is 6 bytes, so the wipe should leave six zero bytes behind the link.
        Assert.Equal(New Byte(5) {}, IO.File.ReadAllBytes(link))
        Assert.Contains("Wiped: " & file, log)
        Assert.Contains("Failed: " & missing, log)
        IO.File.Delete(link)
    End Sub

    <Fact>
    Public Sub OperationLogKeepsOnlyTheLastTextAndCloses()
        Dim details As New CSWiper.frmDetails
        details.Show()
        details.loadDetails("first")
        ' The second call must replace the first text rather than append to it.
        details.loadDetails("second")
        Assert.Equal("second", details.Controls("TextBox1").Text)
        CType(details.Controls("Button1"), Button).PerformClick()
        Assert.True(details.IsDisposed)
    End Sub
End Class
