Imports System
Imports System.Windows

''' <summary>
''' Members reuse the DragDropEffects values, so casting between the two enums keeps the same
''' operation.
''' </summary>
Public Enum DragDropOperation
    None = DragDropEffects.None
    Copy = DragDropEffects.Copy
    Move = DragDropEffects.Move
    Link = DragDropEffects.Link
    Scroll = DragDropEffects.Scroll
    All = DragDropEffects.All
End Enum

''' <summary>
''' Holds a sender element, a point and a data object; each is a plain auto-property with no checks,
''' so any may be Nothing.
''' </summary>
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
    Public Property Effects As DragDropEffects
    ''' <summary>
    ''' Has no storage of its own: it reads and writes Effects through a cast, so setting
    ''' DropOperation to Move leaves Effects equal to DragDropEffects.Move, and the reverse holds.
    ''' </summary>
    Public Property DropOperation As DragDropOperation
        Get
            Return CType(Effects, DragDropOperation)
        End Get
        Set(value As DragDropOperation)
            Effects = CType(value, DragDropEffects)
        End Set
    End Property

End Class
