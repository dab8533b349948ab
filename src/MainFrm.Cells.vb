Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mouse events carry no square argument, so the shared routine has to work out which square
    ''' fired from sender alone.
    ''' </summary>
    Private Sub Square12_MouseMove(sender As Object, e As MouseEventArgs) Handles Square12.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    ''' <summary>
    ''' The event is passed through unchanged. No handler in this file calls DoDragDrop, so any drag
    ''' has to start inside DoBoardMouseDown.
    ''' </summary>
    Private Sub Square12_MouseDown(sender As Object, e As MouseEventArgs) Handles Square12.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square12_MouseEnter(sender As Object, e As EventArgs) Handles Square12.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    ''' <summary>
    ''' The method name plays no part in wiring. Only the Handles clause binds it to the event, so
    ''' renaming the method is harmless as long as the clause stays.
    ''' </summary>
    Private Sub Square12MouseLeave(sender As Object, e As EventArgs) Handles Square12.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square12_DragLeave(sender As Object, e As EventArgs) Handles Square12.DragLeave
        ' DragLeave gives no drag data, so the square comes from its own field. This handler lists
        ' only Square12, so the field is the same object as sender.
        Dim board As PictureBox = Square12
        DoBoardDragLeave(sender, e, board)
    End Sub

    Private Sub Square13_DragEnter(sender As Object, e As DragEventArgs) Handles Square13.DragEnter
        ' On drag-enter, board is the square under the cursor, not the piece being dragged.
        ' Windows Forms raises DragDrop on this square only if the drag-enter step leaves e.Effect
        ' at something other than None.
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square13_DragDrop(sender As Object, e As DragEventArgs) Handles Square13.DragDrop
        ' Here board is the PictureBox carried in the drag data, and target is the square it lands
        ' on. This is the reverse of drag-enter, where board is the square itself. If the data
        ' holds no PictureBox, GetData returns Nothing and DirectCast passes Nothing through.
        ' DoBoardDragDrop then receives board = Nothing instead of an exception being raised here.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        ' DirectCast throws InvalidCastException if sender is not a PictureBox. Each declared
        ' square this handler lists is one, so the cast holds for them.
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square13_MouseMove(sender As Object, e As MouseEventArgs) Handles Square13.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square13_MouseDown(sender As Object, e As MouseEventArgs) Handles Square13.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square13_MouseEnter(sender As Object, e As EventArgs) Handles Square13.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    ''' <summary>
    ''' Only the Handles clause wires this method, so the name without an underscore changes
    ''' nothing.
    ''' </summary>
    Private Sub Square13MouseLeave(sender As Object, e As EventArgs) Handles Square13.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square13_DragLeave(sender As Object, e As EventArgs) Handles Square13.DragLeave
        ' As with Square12, the field stands in for sender because DragLeave carries no data to
        ' read a square from.
        Dim board As PictureBox = Square13
        DoBoardDragLeave(sender, e, board)
    End Sub


    Private Sub Square14_DragEnter(sender As Object, e As DragEventArgs) Handles Square14.DragEnter
        ' The square itself is passed as board, the same as for every other drag-enter.
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square14_DragDrop(sender As Object, e As DragEventArgs) Handles Square14.DragDrop
        ' board is the dragged PictureBox from the drag data, not this square. It is Nothing when
        ' the data holds no PictureBox.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square14_MouseMove(sender As Object, e As MouseEventArgs) Handles Square14.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square14_MouseDown(sender As Object, e As MouseEventArgs) Handles Square14.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square14_MouseEnter(sender As Object, e As EventArgs) Handles Square14.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square14MouseLeave(sender As Object, e As EventArgs) Handles Square14.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square14_DragLeave(sender As Object, e As EventArgs) Handles Square14.DragLeave
        ' The field is used because this handler serves only Square14, so it matches sender.
        Dim board As PictureBox = Square14
        DoBoardDragLeave(sender, e, board)
    End Sub

    Private Sub Square15_DragEnter(sender As Object, e As DragEventArgs) Handles Square15.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square15_DragDrop(sender As Object, e As DragEventArgs) Handles Square15.DragDrop
        ' board comes from the drag data and target is this square. Keep the two in this order
        ' when calling DoBoardDragDrop.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square15_MouseMove(sender As Object, e As MouseEventArgs) Handles Square15.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square15_MouseDown(sender As Object, e As MouseEventArgs) Handles Square15.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square15_MouseEnter(sender As Object, e As EventArgs) Handles Square15.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square15MouseLeave(sender As Object, e As EventArgs) Handles Square15.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square15_DragLeave(sender As Object, e As EventArgs) Handles Square15.DragLeave
        ' Same rule as the other squares: the square's own field is passed, since DragLeave has no
        ' data.
        Dim board As PictureBox = Square15
        DoBoardDragLeave(sender, e, board)
    End Sub


    Private Sub Square7_DragEnter(sender As Object, e As DragEventArgs) Handles Square7.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square7_DragDrop(sender As Object, e As DragEventArgs) Handles Square7.DragDrop
        ' board is the dragged PictureBox and target is Square7. Swapping them would hand the
        ' shared logic the landing square as the piece.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square7_MouseMove(sender As Object, e As MouseEventArgs) Handles Square7.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square7_MouseDown(sender As Object, e As MouseEventArgs) Handles Square7.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square7_MouseEnter(sender As Object, e As EventArgs) Handles Square7.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square7MouseLeave(sender As Object, e As EventArgs) Handles Square7.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square7_DragLeave(sender As Object, e As EventArgs) Handles Square7.DragLeave
        ' The field matches sender here because the Handles clause names only Square7.
        Dim board As PictureBox = Square7
        DoBoardDragLeave(sender, e, board)
    End Sub
    Private Sub Square8_DragEnter(sender As Object, e As DragEventArgs) Handles Square8.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square8_DragDrop(sender As Object, e As DragEventArgs) Handles Square8.DragDrop
        ' The drag data, not sender, supplies board. A drop carrying no PictureBox arrives as
        ' Nothing.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square8_MouseMove(sender As Object, e As MouseEventArgs) Handles Square8.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square8_MouseDown(sender As Object, e As MouseEventArgs) Handles Square8.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square8_MouseEnter(sender As Object, e As EventArgs) Handles Square8.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square8MouseLeave(sender As Object, e As EventArgs) Handles Square8.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square8_DragLeave(sender As Object, e As EventArgs) Handles Square8.DragLeave
        Dim board As PictureBox = Square8
        DoBoardDragLeave(sender, e, board)
    End Sub
    Private Sub Square9_DragEnter(sender As Object, e As DragEventArgs) Handles Square9.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square9_DragDrop(sender As Object, e As DragEventArgs) Handles Square9.DragDrop
        ' board is the dragged PictureBox and target is Square9. The same pattern holds for every
        ' DragDrop handler.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square9_MouseMove(sender As Object, e As MouseEventArgs) Handles Square9.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square9_MouseDown(sender As Object, e As MouseEventArgs) Handles Square9.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square9_MouseEnter(sender As Object, e As EventArgs) Handles Square9.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square9MouseLeave(sender As Object, e As EventArgs) Handles Square9.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square9_DragLeave(sender As Object, e As EventArgs) Handles Square9.DragLeave
        Dim board As PictureBox = Square9
        DoBoardDragLeave(sender, e, board)
    End Sub
    Private Sub Square10_DragEnter(sender As Object, e As DragEventArgs) Handles Square10.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square10_DragDrop(sender As Object, e As DragEventArgs) Handles Square10.DragDrop
        ' As elsewhere, board may be Nothing if the drag data lacks a PictureBox.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square10_MouseMove(sender As Object, e As MouseEventArgs) Handles Square10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square10_MouseDown(sender As Object, e As MouseEventArgs) Handles Square10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square10_MouseEnter(sender As Object, e As EventArgs) Handles Square10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square10MouseLeave(sender As Object, e As EventArgs) Handles Square10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square10_DragLeave(sender As Object, e As EventArgs) Handles Square10.DragLeave
        ' If this handler is ever made to serve several squares, sender must replace the fixed
        ' field. Otherwise every square would report Square10.
        Dim board As PictureBox = Square10
        DoBoardDragLeave(sender, e, board)
    End Sub


    Private Sub LeftCell2_DragEnter(sender As Object, e As DragEventArgs) Handles LeftCell2.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub LeftCell2_DragDrop(sender As Object, e As DragEventArgs) Handles LeftCell2.DragDrop
        ' board is read from the drag data and target is LeftCell2, which has the same roles as
        ' the numbered squares.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub LeftCell2_MouseMove(sender As Object, e As MouseEventArgs) Handles LeftCell2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub LeftCell2_MouseDown(sender As Object, e As MouseEventArgs) Handles LeftCell2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub LeftCell2_MouseEnter(sender As Object, e As EventArgs) Handles LeftCell2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub LeftCell2MouseLeave(sender As Object, e As EventArgs) Handles LeftCell2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub LeftCell2_DragLeave(sender As Object, e As EventArgs) Handles LeftCell2.DragLeave
        ' This is the fixed field of the one control this handler serves.
        Dim board As PictureBox = LeftCell2
        DoBoardDragLeave(sender, e, board)
    End Sub

    Private Sub Square2_DragEnter(sender As Object, e As DragEventArgs) Handles Square2.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square2_DragDrop(sender As Object, e As DragEventArgs) Handles Square2.DragDrop
        ' board is the dragged PictureBox, which may be Nothing, and target is Square2.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square2_MouseMove(sender As Object, e As MouseEventArgs) Handles Square2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square2_MouseDown(sender As Object, e As MouseEventArgs) Handles Square2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square2_MouseEnter(sender As Object, e As EventArgs) Handles Square2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square2MouseLeave(sender As Object, e As EventArgs) Handles Square2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square2_DragLeave(sender As Object, e As EventArgs) Handles Square2.DragLeave
        Dim board As PictureBox = Square2
        DoBoardDragLeave(sender, e, board)
    End Sub

    Private Sub Square3_DragEnter(sender As Object, e As DragEventArgs) Handles Square3.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square3_DragDrop(sender As Object, e As DragEventArgs) Handles Square3.DragDrop
        ' board comes from the drag data and target from sender. The order of the arguments
        ' matters to DoBoardDragDrop.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square3_MouseMove(sender As Object, e As MouseEventArgs) Handles Square3.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square3_MouseDown(sender As Object, e As MouseEventArgs) Handles Square3.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square3_MouseEnter(sender As Object, e As EventArgs) Handles Square3.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square3MouseLeave(sender As Object, e As EventArgs) Handles Square3.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square3_DragLeave(sender As Object, e As EventArgs) Handles Square3.DragLeave
        Dim board As PictureBox = Square3
        DoBoardDragLeave(sender, e, board)
    End Sub

    Private Sub Square4_DragEnter(sender As Object, e As DragEventArgs) Handles Square4.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square4_DragDrop(sender As Object, e As DragEventArgs) Handles Square4.DragDrop
        ' Same roles: board is the dragged PictureBox and target is Square4.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square4_MouseMove(sender As Object, e As MouseEventArgs) Handles Square4.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square4_MouseDown(sender As Object, e As MouseEventArgs) Handles Square4.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square4_MouseEnter(sender As Object, e As EventArgs) Handles Square4.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square4MouseLeave(sender As Object, e As EventArgs) Handles Square4.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square4_DragLeave(sender As Object, e As EventArgs) Handles Square4.DragLeave
        Dim board As PictureBox = Square4
        DoBoardDragLeave(sender, e, board)
    End Sub

    Private Sub Square5_DragEnter(sender As Object, e As DragEventArgs) Handles Square5.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square5_DragDrop(sender As Object, e As DragEventArgs) Handles Square5.DragDrop
        ' Same roles: board is the dragged PictureBox and target is Square5.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square5_MouseMove(sender As Object, e As MouseEventArgs) Handles Square5.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square5_MouseDown(sender As Object, e As MouseEventArgs) Handles Square5.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square5_MouseEnter(sender As Object, e As EventArgs) Handles Square5.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square5MouseLeave(sender As Object, e As EventArgs) Handles Square5.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square5_DragLeave(sender As Object, e As EventArgs) Handles Square5.DragLeave
        Dim board As PictureBox = Square5
        DoBoardDragLeave(sender, e, board)
    End Sub


    Private Sub Square6_DragEnter(sender As Object, e As DragEventArgs) Handles Square6.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square6_DragDrop(sender As Object, e As DragEventArgs) Handles Square6.DragDrop
        ' Same roles: board is the dragged PictureBox and target is Square6.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square6_MouseMove(sender As Object, e As MouseEventArgs) Handles Square6.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square6_MouseDown(sender As Object, e As MouseEventArgs) Handles Square6.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square6_MouseEnter(sender As Object, e As EventArgs) Handles Square6.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square6MouseLeave(sender As Object, e As EventArgs) Handles Square6.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square6_DragLeave(sender As Object, e As EventArgs) Handles Square6.DragLeave
        Dim board As PictureBox = Square6
        DoBoardDragLeave(sender, e, board)
    End Sub

    Private Sub Square18_DragEnter(sender As Object, e As DragEventArgs) Handles Square18.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub Square18_DragDrop(sender As Object, e As DragEventArgs) Handles Square18.DragDrop
        ' Same roles: board is the dragged PictureBox and target is Square18.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub Square18_MouseMove(sender As Object, e As MouseEventArgs) Handles Square18.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub Square18_MouseDown(sender As Object, e As MouseEventArgs) Handles Square18.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub Square18_MouseEnter(sender As Object, e As EventArgs) Handles Square18.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub Square18MouseLeave(sender As Object, e As EventArgs) Handles Square18.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub Square18_DragLeave(sender As Object, e As EventArgs) Handles Square18.DragLeave
        Dim board As PictureBox = Square18
        DoBoardDragLeave(sender, e, board)
    End Sub


    Private Sub OuterCell2_DragEnter(sender As Object, e As DragEventArgs) Handles OuterCell2.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub OuterCell2_DragDrop(sender As Object, e As DragEventArgs) Handles OuterCell2.DragDrop
        ' board comes from the drag data and target is OuterCell2. A drop with no PictureBox
        ' passes board as Nothing.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub OuterCell2_MouseMove(sender As Object, e As MouseEventArgs) Handles OuterCell2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub OuterCell2_MouseDown(sender As Object, e As MouseEventArgs) Handles OuterCell2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub OuterCell2_MouseEnter(sender As Object, e As EventArgs) Handles OuterCell2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub OuterCell2MouseLeave(sender As Object, e As EventArgs) Handles OuterCell2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub OuterCell2_DragLeave(sender As Object, e As EventArgs) Handles OuterCell2.DragLeave
        ' The field is used because this handler serves only OuterCell2, so it matches sender.
        Dim board As PictureBox = OuterCell2
        DoBoardDragLeave(sender, e, board)
    End Sub

    Private Sub OuterCell1_DragEnter(sender As Object, e As DragEventArgs) Handles OuterCell1.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub OuterCell1_DragDrop(sender As Object, e As DragEventArgs) Handles OuterCell1.DragDrop
        ' board comes from the drag data and target is OuterCell1, following the same pattern as
        ' the squares.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub OuterCell1_MouseMove(sender As Object, e As MouseEventArgs) Handles OuterCell1.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub OuterCell1_MouseDown(sender As Object, e As MouseEventArgs) Handles OuterCell1.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub OuterCell1_MouseEnter(sender As Object, e As EventArgs) Handles OuterCell1.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub OuterCell1MouseLeave(sender As Object, e As EventArgs) Handles OuterCell1.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub OuterCell1_DragLeave(sender As Object, e As EventArgs) Handles OuterCell1.DragLeave
        Dim board As PictureBox = OuterCell1
        DoBoardDragLeave(sender, e, board)
    End Sub


    Private Sub RightCell2_DragEnter(sender As Object, e As DragEventArgs) Handles RightCell2.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub RightCell2_DragDrop(sender As Object, e As DragEventArgs) Handles RightCell2.DragDrop
        ' board comes from the drag data and target is RightCell2, following the same pattern as
        ' the squares.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub
    Private Sub RightCell2_MouseMove(sender As Object, e As MouseEventArgs) Handles RightCell2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub RightCell2_MouseDown(sender As Object, e As MouseEventArgs) Handles RightCell2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub RightCell2_MouseEnter(sender As Object, e As EventArgs) Handles RightCell2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub RightCell2MouseLeave(sender As Object, e As EventArgs) Handles RightCell2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub RightCell2_DragLeave(sender As Object, e As EventArgs) Handles RightCell2.DragLeave
        ' The field equals sender because the Handles clause names only RightCell2.
        Dim board As PictureBox = RightCell2
        DoBoardDragLeave(sender, e, board)
    End Sub
    ''' <summary>
    ''' This file routes only drag-enter and drop for cl1. As with the squares, the sender itself is
    ''' passed as board.
    ''' </summary>
    Private Sub cl1_DragEnter(sender As Object, e As DragEventArgs) Handles BoardLane1.DragEnter
        Dim board = DirectCast(sender, PictureBox)
        DoBoardDragEnter(sender, e, board)
    End Sub
    Private Sub cl1_DragDrop(sender As Object, e As DragEventArgs) Handles BoardLane1.DragDrop
        ' board is the dragged PictureBox from the drag data and target is cl1. board is Nothing
        ' when the data holds no PictureBox.
        Dim board = DirectCast(e.Data.GetData(GetType(PictureBox)), PictureBox)
        Dim target = DirectCast(sender, PictureBox)
        DoBoardDragDrop(sender, e, board, target)
    End Sub

End Class
