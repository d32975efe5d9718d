''' <summary>
''' Collects file paths in ListBox1 from the open dialog and wipes them in one pass. Button1 appends
''' paths, and Button2 zero-fills, flushes and deletes each file, drops each success from the list
''' and passes the log to frmDetails before showing it.
''' </summary>
Public Class frmFileMinator

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ListBox1.Items.AddRange(OpenFileDialog1.FileNames)
        End If
    End Sub

    ' Overwrites each listed file with zeros, deletes it and logs the outcome; failed files stay listed.
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim log As New System.Text.StringBuilder
        Dim zeros(4095) As Byte
        ' A copy is enumerated because successful paths are removed from ListBox1 inside the loop.
        For Each path As String In ListBox1.Items.Cast(Of String)().ToArray()
            Try
                ' A missing or locked file throws here, so it is logged as failed and stays
                ' listed.
                Using stream As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Write)
                    Do While stream.Position < stream.Length
                        ' The count is capped at the bytes left, so a 6-byte file gets one 6-byte
                        ' write and keeps its length.
                        stream.Write(zeros, 0, Math.Min(zeros.Length, stream.Length - stream.Position))
                    Loop
                    stream.Flush(True)
                End Using
                IO.File.Delete(path)
                ListBox1.Items.Remove(path)
                log.AppendLine("Wiped: " & path)
            Catch ex As Exception
                log.AppendLine("Failed: " & path & " (" & ex.Message & ")")
            End Try
        Next
        frmDetails.loadDetails(log.ToString())
        frmDetails.Show()
    End Sub
End Class
