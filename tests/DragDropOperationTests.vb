Public Class DragDropOperationTests

    ' DragDropEffects is compared as Integer: its constants are compiled in, and PresentationCore
    ' does not load under Mono.
    <Fact>
    Public Sub CastKeepsTheOperation()
        Same(DragDropOperation.None, DragDropEffects.None)
        Same(DragDropOperation.Copy, DragDropEffects.Copy)
        Same(DragDropOperation.Move, DragDropEffects.Move)
        Same(DragDropOperation.Link, DragDropEffects.Link)
        Same(DragDropOperation.Scroll, DragDropEffects.Scroll)
        Same(DragDropOperation.All, DragDropEffects.All)
        Same(DragDropOperation.Copy Or DragDropOperation.Link, DragDropEffects.Copy Or DragDropEffects.Link)
    End Sub

    Private Shared Sub Same(operation As DragDropOperation, effects As Integer)
        Assert.Equal(effects, CInt(CType(operation, DragDropEffects)))
        Assert.Equal(operation, CType(effects, DragDropOperation))
    End Sub

End Class
