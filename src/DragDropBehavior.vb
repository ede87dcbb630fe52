Imports System
Imports System.Windows

''' <summary>
''' Members reuse the DragDropEffects values, so casting between the two enums keeps the same
''' operation.
''' </summary>
Public Enum DragDropOperation
    None = 0
    Copy = DragDropEffects.Copy
    Move = DragDropEffects.Move
    Link = DragDropEffects.Link
    Scroll = DragDropEffects.Scroll
    All = DragDropEffects.All
End Enum

Public Class DragInfo
    Public Property Sender As DependencyObject
    Public Property DropPoint As Point
    Public Property Data As Object
End Class

Public Class DropInfo
    Public Property HostElement As DependencyObject
    Public Property TargetElement As DependencyObject
    Public Property DropPoint As Point
    Public Property Data As Object
    ''' <summary>
    ''' Nothing here keeps Effects and DropOperation in agreement.
    ''' </summary>
    Public Property Effects As DragDropEffects
    Public Property DropOperation As DragDropOperation

End Class
