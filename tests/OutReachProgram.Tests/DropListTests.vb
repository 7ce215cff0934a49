''' <summary>
''' Starts a new client, then drives the DD214 and Signature lists with simulated drag events. A
''' file drop must be accepted and must add each dropped path in order. Plain text must be refused.
''' </summary>
Public Class DropListTests
    <Fact>
    Public Sub DD214AndSignatureListDroppedFilesAndRefuseOtherData()
        RunProgram(
            Sub(main)
                main.btnNewClient.PerformClick()
                For Each list As ListBox In {main.DD214, main.Signature}
                    Dim files As New DataObject(DataFormats.FileDrop, New String() {"/home/office/" & list.Name & ".pdf", "/home/office/scan.pdf"})
                    Dim enter As New DragEventArgs(files, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                    ' The entering effect starts as None, so All can only come from the list's own
                    ' drag-enter handling accepting file data.
                    Raise(list, "OnDragEnter", enter)
                    Assert.Equal(DragDropEffects.All, enter.Effect)
                    Raise(list, "OnDragDrop", New DragEventArgs(files, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
                    Assert.Equal({"/home/office/" & list.Name & ".pdf", "/home/office/scan.pdf"}, list.Items.Cast(Of String)())

                    Dim text As New DragEventArgs(New DataObject(DataFormats.Text, "not a file"), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
                    Raise(list, "OnDragEnter", text)
                    Assert.Equal(DragDropEffects.None, text.Effect)
                Next
            End Sub)
    End Sub
End Class
