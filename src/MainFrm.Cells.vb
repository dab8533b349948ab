Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mouse events carry no square argument, so the shared routine has to work out which square
    ''' fired from sender alone.
    ''' </summary>
    Private Sub c12_MouseMove(sender As Object, e As MouseEventArgs) Handles c12.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    ''' <summary>
    ''' The event is passed through unchanged. No handler in this file calls DoDragDrop, so any drag
    ''' has to start inside DoBoardMouseDown.
    ''' </summary>
    Private Sub c12_MouseDown(sender As Object, e As MouseEventArgs) Handles c12.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c12_MouseEnter(sender As Object, e As EventArgs) Handles c12.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    ''' <summary>
    ''' The method name plays no part in wiring. Only the Handles clause binds it to the event, so
    ''' renaming the method is harmless as long as the clause stays.
    ''' </summary>
    Private Sub c12MouseLeave(sender As Object, e As EventArgs) Handles c12.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c12_DragLeave(sender As Object, e As EventArgs) Handles c12.DragLeave
        ' DragLeave gives no drag data, so the square comes from its own field. This handler lists
        ' only c12, so the field is the same object as sender.
        DoBoardDragLeave(sender, e, (c12))
    End Sub

    Private Sub c13_DragEnter(sender As Object, e As DragEventArgs) Handles c13.DragEnter
        ' On drag-enter, the cell passed on is the square under the cursor, not the piece being
        ' dragged. Windows Forms raises DragDrop on this square only if the drag-enter step leaves
        ' e.Effect at something other than None.
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c13_DragDrop(sender As Object, e As DragEventArgs) Handles c13.DragDrop
        ' Here the source is the PictureBox carried in the drag data, and the target is the square
        ' it lands on. This is the reverse of drag-enter, where the square itself is passed. If the
        ' data holds no PictureBox, GetData returns Nothing and DoBoardDragDrop receives Nothing as
        ' the source.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c13_MouseMove(sender As Object, e As MouseEventArgs) Handles c13.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c13_MouseDown(sender As Object, e As MouseEventArgs) Handles c13.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c13_MouseEnter(sender As Object, e As EventArgs) Handles c13.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    ''' <summary>
    ''' Only the Handles clause wires this method, so the name without an underscore changes
    ''' nothing.
    ''' </summary>
    Private Sub c13MouseLeave(sender As Object, e As EventArgs) Handles c13.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c13_DragLeave(sender As Object, e As EventArgs) Handles c13.DragLeave
        ' As with c12, the field stands in for sender because DragLeave carries no data to
        ' read a square from.
        DoBoardDragLeave(sender, e, (c13))
    End Sub


    Private Sub c14_DragEnter(sender As Object, e As DragEventArgs) Handles c14.DragEnter
        ' The square itself is passed as the cell, the same as for every other drag-enter.
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c14_DragDrop(sender As Object, e As DragEventArgs) Handles c14.DragDrop
        ' The source is the dragged PictureBox from the drag data, not this square. It is Nothing
        ' when the data holds no PictureBox.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c14_MouseMove(sender As Object, e As MouseEventArgs) Handles c14.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c14_MouseDown(sender As Object, e As MouseEventArgs) Handles c14.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c14_MouseEnter(sender As Object, e As EventArgs) Handles c14.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c14MouseLeave(sender As Object, e As EventArgs) Handles c14.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c14_DragLeave(sender As Object, e As EventArgs) Handles c14.DragLeave
        ' The field is used because this handler serves only c14, so it matches sender.
        DoBoardDragLeave(sender, e, (c14))
    End Sub

    Private Sub c15_DragEnter(sender As Object, e As DragEventArgs) Handles c15.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c15_DragDrop(sender As Object, e As DragEventArgs) Handles c15.DragDrop
        ' The source comes from the drag data and the target is this square. Keep the two in this
        ' order when calling DoBoardDragDrop.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c15_MouseMove(sender As Object, e As MouseEventArgs) Handles c15.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c15_MouseDown(sender As Object, e As MouseEventArgs) Handles c15.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c15_MouseEnter(sender As Object, e As EventArgs) Handles c15.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c15MouseLeave(sender As Object, e As EventArgs) Handles c15.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c15_DragLeave(sender As Object, e As EventArgs) Handles c15.DragLeave
        ' Same rule as the other squares: the square's own field is passed, since DragLeave has no
        ' data.
        DoBoardDragLeave(sender, e, (c15))
    End Sub


    Private Sub c7_DragEnter(sender As Object, e As DragEventArgs) Handles c7.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c7_DragDrop(sender As Object, e As DragEventArgs) Handles c7.DragDrop
        ' The source is the dragged PictureBox and the target is c7. Swapping them would hand the
        ' shared logic the landing square as the piece.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c7_MouseMove(sender As Object, e As MouseEventArgs) Handles c7.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c7_MouseDown(sender As Object, e As MouseEventArgs) Handles c7.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c7_MouseEnter(sender As Object, e As EventArgs) Handles c7.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c7MouseLeave(sender As Object, e As EventArgs) Handles c7.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c7_DragLeave(sender As Object, e As EventArgs) Handles c7.DragLeave
        ' The field matches sender here because the Handles clause names only c7.
        DoBoardDragLeave(sender, e, (c7))
    End Sub
    Private Sub c8_DragEnter(sender As Object, e As DragEventArgs) Handles c8.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c8_DragDrop(sender As Object, e As DragEventArgs) Handles c8.DragDrop
        ' The drag data, not sender, supplies the source. A drop carrying no PictureBox arrives as
        ' Nothing.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c8_MouseMove(sender As Object, e As MouseEventArgs) Handles c8.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c8_MouseDown(sender As Object, e As MouseEventArgs) Handles c8.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c8_MouseEnter(sender As Object, e As EventArgs) Handles c8.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c8MouseLeave(sender As Object, e As EventArgs) Handles c8.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c8_DragLeave(sender As Object, e As EventArgs) Handles c8.DragLeave
        DoBoardDragLeave(sender, e, (c8))
    End Sub
    Private Sub c9_DragEnter(sender As Object, e As DragEventArgs) Handles c9.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c9_DragDrop(sender As Object, e As DragEventArgs) Handles c9.DragDrop
        ' The source is the dragged PictureBox and the target is c9. The same pattern holds for
        ' every DragDrop handler.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c9_MouseMove(sender As Object, e As MouseEventArgs) Handles c9.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c9_MouseDown(sender As Object, e As MouseEventArgs) Handles c9.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c9_MouseEnter(sender As Object, e As EventArgs) Handles c9.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c9MouseLeave(sender As Object, e As EventArgs) Handles c9.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c9_DragLeave(sender As Object, e As EventArgs) Handles c9.DragLeave
        DoBoardDragLeave(sender, e, (c9))
    End Sub
    Private Sub c10_DragEnter(sender As Object, e As DragEventArgs) Handles c10.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c10_DragDrop(sender As Object, e As DragEventArgs) Handles c10.DragDrop
        ' As elsewhere, the source may be Nothing if the drag data lacks a PictureBox.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c10_MouseMove(sender As Object, e As MouseEventArgs) Handles c10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c10_MouseDown(sender As Object, e As MouseEventArgs) Handles c10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c10_MouseEnter(sender As Object, e As EventArgs) Handles c10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c10MouseLeave(sender As Object, e As EventArgs) Handles c10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c10_DragLeave(sender As Object, e As EventArgs) Handles c10.DragLeave
        ' If this handler is ever made to serve several squares, sender must replace the fixed
        ' field. Otherwise every square would report c10.
        DoBoardDragLeave(sender, e, (c10))
    End Sub


    Private Sub cl2_DragEnter(sender As Object, e As DragEventArgs) Handles cl2.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub cl2_DragDrop(sender As Object, e As DragEventArgs) Handles cl2.DragDrop
        ' The source is read from the drag data and the target is cl2, which has the same roles as
        ' the numbered squares.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub cl2_MouseMove(sender As Object, e As MouseEventArgs) Handles cl2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub cl2_MouseDown(sender As Object, e As MouseEventArgs) Handles cl2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub cl2_MouseEnter(sender As Object, e As EventArgs) Handles cl2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub cl2MouseLeave(sender As Object, e As EventArgs) Handles cl2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub cl2_DragLeave(sender As Object, e As EventArgs) Handles cl2.DragLeave
        ' This is the fixed field of the one control this handler serves.
        DoBoardDragLeave(sender, e, (cl2))
    End Sub

    Private Sub c2_DragEnter(sender As Object, e As DragEventArgs) Handles c2.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c2_DragDrop(sender As Object, e As DragEventArgs) Handles c2.DragDrop
        ' The source is the dragged PictureBox, which may be Nothing, and the target is c2.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c2_MouseMove(sender As Object, e As MouseEventArgs) Handles c2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c2_MouseDown(sender As Object, e As MouseEventArgs) Handles c2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c2_MouseEnter(sender As Object, e As EventArgs) Handles c2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c2MouseLeave(sender As Object, e As EventArgs) Handles c2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c2_DragLeave(sender As Object, e As EventArgs) Handles c2.DragLeave
        DoBoardDragLeave(sender, e, (c2))
    End Sub

    Private Sub c3_DragEnter(sender As Object, e As DragEventArgs) Handles c3.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c3_DragDrop(sender As Object, e As DragEventArgs) Handles c3.DragDrop
        ' The source comes from the drag data and the target from sender. The order of the arguments
        ' matters to DoBoardDragDrop.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c3_MouseMove(sender As Object, e As MouseEventArgs) Handles c3.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c3_MouseDown(sender As Object, e As MouseEventArgs) Handles c3.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c3_MouseEnter(sender As Object, e As EventArgs) Handles c3.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c3MouseLeave(sender As Object, e As EventArgs) Handles c3.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c3_DragLeave(sender As Object, e As EventArgs) Handles c3.DragLeave
        DoBoardDragLeave(sender, e, (c3))
    End Sub

    Private Sub c4_DragEnter(sender As Object, e As DragEventArgs) Handles c4.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c4_DragDrop(sender As Object, e As DragEventArgs) Handles c4.DragDrop
        ' Same roles: the source is the dragged PictureBox and the target is c4.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c4_MouseMove(sender As Object, e As MouseEventArgs) Handles c4.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c4_MouseDown(sender As Object, e As MouseEventArgs) Handles c4.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c4_MouseEnter(sender As Object, e As EventArgs) Handles c4.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c4MouseLeave(sender As Object, e As EventArgs) Handles c4.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c4_DragLeave(sender As Object, e As EventArgs) Handles c4.DragLeave
        DoBoardDragLeave(sender, e, (c4))
    End Sub

    Private Sub c5_DragEnter(sender As Object, e As DragEventArgs) Handles c5.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c5_DragDrop(sender As Object, e As DragEventArgs) Handles c5.DragDrop
        ' Same roles: the source is the dragged PictureBox and the target is c5.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c5_MouseMove(sender As Object, e As MouseEventArgs) Handles c5.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c5_MouseDown(sender As Object, e As MouseEventArgs) Handles c5.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c5_MouseEnter(sender As Object, e As EventArgs) Handles c5.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c5MouseLeave(sender As Object, e As EventArgs) Handles c5.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c5_DragLeave(sender As Object, e As EventArgs) Handles c5.DragLeave
        DoBoardDragLeave(sender, e, (c5))
    End Sub


    Private Sub c6_DragEnter(sender As Object, e As DragEventArgs) Handles c6.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c6_DragDrop(sender As Object, e As DragEventArgs) Handles c6.DragDrop
        ' Same roles: the source is the dragged PictureBox and the target is c6.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c6_MouseMove(sender As Object, e As MouseEventArgs) Handles c6.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c6_MouseDown(sender As Object, e As MouseEventArgs) Handles c6.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c6_MouseEnter(sender As Object, e As EventArgs) Handles c6.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c6MouseLeave(sender As Object, e As EventArgs) Handles c6.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c6_DragLeave(sender As Object, e As EventArgs) Handles c6.DragLeave
        DoBoardDragLeave(sender, e, (c6))
    End Sub

    Private Sub c18_DragEnter(sender As Object, e As DragEventArgs) Handles c18.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub c18_DragDrop(sender As Object, e As DragEventArgs) Handles c18.DragDrop
        ' Same roles: the source is the dragged PictureBox and the target is c18.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub c18_MouseMove(sender As Object, e As MouseEventArgs) Handles c18.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub c18_MouseDown(sender As Object, e As MouseEventArgs) Handles c18.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub c18_MouseEnter(sender As Object, e As EventArgs) Handles c18.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub c18MouseLeave(sender As Object, e As EventArgs) Handles c18.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub c18_DragLeave(sender As Object, e As EventArgs) Handles c18.DragLeave
        DoBoardDragLeave(sender, e, (c18))
    End Sub


    Private Sub co2_DragEnter(sender As Object, e As DragEventArgs) Handles co2.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub co2_DragDrop(sender As Object, e As DragEventArgs) Handles co2.DragDrop
        ' The source comes from the drag data and the target is co2. A drop with no PictureBox
        ' passes the source as Nothing.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub co2_MouseMove(sender As Object, e As MouseEventArgs) Handles co2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub co2_MouseDown(sender As Object, e As MouseEventArgs) Handles co2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub co2_MouseEnter(sender As Object, e As EventArgs) Handles co2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub co2MouseLeave(sender As Object, e As EventArgs) Handles co2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub co2_DragLeave(sender As Object, e As EventArgs) Handles co2.DragLeave
        ' The field is used because this handler serves only co2, so it matches sender.
        DoBoardDragLeave(sender, e, (co2))
    End Sub

    Private Sub co1_DragEnter(sender As Object, e As DragEventArgs) Handles co1.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub co1_DragDrop(sender As Object, e As DragEventArgs) Handles co1.DragDrop
        ' The source comes from the drag data and the target is co1, following the same pattern as
        ' the squares.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub co1_MouseMove(sender As Object, e As MouseEventArgs) Handles co1.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub co1_MouseDown(sender As Object, e As MouseEventArgs) Handles co1.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub co1_MouseEnter(sender As Object, e As EventArgs) Handles co1.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub co1MouseLeave(sender As Object, e As EventArgs) Handles co1.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub co1_DragLeave(sender As Object, e As EventArgs) Handles co1.DragLeave
        DoBoardDragLeave(sender, e, (co1))
    End Sub


    Private Sub cr2_DragEnter(sender As Object, e As DragEventArgs) Handles cr2.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub cr2_DragDrop(sender As Object, e As DragEventArgs) Handles cr2.DragDrop
        ' The source comes from the drag data and the target is cr2, following the same pattern as
        ' the squares.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub
    Private Sub cr2_MouseMove(sender As Object, e As MouseEventArgs) Handles cr2.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub
    Private Sub cr2_MouseDown(sender As Object, e As MouseEventArgs) Handles cr2.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub
    Private Sub cr2_MouseEnter(sender As Object, e As EventArgs) Handles cr2.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub
    Private Sub cr2MouseLeave(sender As Object, e As EventArgs) Handles cr2.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub
    Private Sub cr2_DragLeave(sender As Object, e As EventArgs) Handles cr2.DragLeave
        ' The field equals sender because the Handles clause names only cr2.
        DoBoardDragLeave(sender, e, (cr2))
    End Sub
    ''' <summary>
    ''' This file routes only drag-enter and drop for cl1. As with the squares, the sender itself is
    ''' passed as the cell.
    ''' </summary>
    Private Sub cl1_DragEnter(sender As Object, e As DragEventArgs) Handles cl1.DragEnter
        DoBoardDragEnter(sender, e, sender)
    End Sub
    Private Sub cl1_DragDrop(sender As Object, e As DragEventArgs) Handles cl1.DragDrop
        ' The source is the dragged PictureBox from the drag data and the target is cl1. It is
        ' Nothing when the data holds no PictureBox.
        DoBoardDragDrop(sender, e, e.Data.GetData(GetType(PictureBox)), sender)
    End Sub

End Class
