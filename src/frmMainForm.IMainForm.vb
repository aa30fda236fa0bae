Imports VentsimUI
Imports SharpDX

Partial Public Class frmMainForm

    ''' <summary>
    ''' Without a Handles clause, this runs only when code attaches it with AddHandler or calls it
    ''' directly. Its signature fits any event declared as EventHandler, such as Click or Load.
    ''' </summary>
    Private Sub FormEventHandler01(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' The body is empty, so the event it is wired to completes without changing any control, field
    ''' or the status bar.
    ''' </summary>
    Private Sub FormEventHandler02(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler03(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Both parameters are ByVal, so the handler receives references to the sender and the
    ''' arguments, and it reads neither of them.
    ''' </summary>
    Private Sub FormEventHandler04(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler05(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler06(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler07(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the pointer position in the status bar as grid cells rather than raw world units. Each
    ''' axis is divided by the cell size and rounded. For example, with a cell size of 50, the
    ''' position (250, -75, 125) shows as "[5, -2, 2]". Math.Round rounds halves to the even
    ''' neighbour, so -1.5 becomes -2 and 2.5 becomes 2.
    ''' </summary>
    Public Sub statusBarUpdateCoords(position As Vector3) Implements IMainForm.statusBarUpdateCoords
        If IsNothing(position) Then
            Me.statuspos.Text = ""
        End If

        ' With no Current, the cell size stays at 1, so the status bar shows world coordinates
        ' rounded to whole units.
        Dim rectangleSize As Single = 1
        ' Current is the shared module field CurrentModelState.Current, reached without
        ' qualification through Imports VentsimUI, so every caller reads and changes the same
        ' selection grid.
        If Not IsNothing(Current) Then
            ' The cell size is read afresh on every call, so a change to MSelectRectHW shows on
            ' the next coordinate update without this form being told.
            rectangleSize = Current.MSelectRectHW
        End If

        ' Any cell size below 1, including zero or a negative value, becomes 1. A zero divisor on
        ' Single gives Infinity or NaN, which would then show as text. A fraction or a negative
        ' value would magnify or flip the shown coordinates.
        If rectangleSize < 1 Then
            ' For example, a cell size of 0.5 becomes 1, so the position (2.4, 0, 0) shows as [2,
            ' 0, 0] instead of [5, 0, 0]. A cell size of 1.5 stays as it is, since only values
            ' below 1 are replaced.
            rectangleSize = 1
        End If

        'update the point on screen
        Me.statuspos.Text = "[" & Math.Round(position.X / rectangleSize) & ", " &
                             Math.Round(position.Y / rectangleSize) & ", " &
                             Math.Round(position.Z / rectangleSize) & "]"

    End Sub

    ''' <summary>
    ''' Because this is Private, it can be renamed without touching other types, as long as every
    ''' AddHandler or Handles reference to it within frmMainForm is renamed too.
    ''' </summary>
    Private Sub FormEventHandler08(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler09(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler10(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler11(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler12(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler13(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler14(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler15(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler16(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Unlike most handlers here, this one is Public, so other types and assemblies may call it
    ''' with any sender and EventArgs. Its name and signature are therefore part of the form's
    ''' outward surface.
    ''' </summary>
    Public Sub LinkToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler17(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler18(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler19(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler20(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler21(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler22(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler23(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler24(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler25(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler26(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler27(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler28(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler29(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler30(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Code that holds only an IMainForm reference reaches the form through this method. The empty
    ''' body returns at once, so the call changes nothing on the form.
    ''' </summary>
    Public Sub ImportSensors() Implements IMainForm.ImportSensors

    End Sub

    Private Sub FormEventHandler31(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler32(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler33(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler34(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler35(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler36(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler37(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler38(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler39(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' The page argument is never read, so any Control, or Nothing, can be passed without failing.
    ''' The Implements clause binds this method to IMainForm.ResetControlColourFlag, so its
    ''' signature must keep matching the interface.
    ''' </summary>
    Public Sub ResetControlColourFlag(ByVal page As Control) Implements IMainForm.ResetControlColourFlag

    End Sub

    ''' <summary>
    ''' The parameter is an Integer, not EventArgs, so this method cannot be attached to an event.
    ''' Callers that omit the argument pass -1, and the empty body treats every value alike.
    ''' </summary>
    Private Sub RefreshView(Optional e As Integer = -1)

    End Sub

    ''' <summary>
    ''' It takes no parameters, so it can only be invoked from code. Because it is Private, those
    ''' calls must come from within frmMainForm.
    ''' </summary>
    Private Sub FormStep01()

    End Sub

    Private Sub FormEventHandler42(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler43(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler44(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler45(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler46(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler47(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler48(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler49(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler50(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler51(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler52(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler53(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler54(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler55(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler56(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler57(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler58(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler59(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler60(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' SplitterEventArgs matches events such as SplitContainer.SplitterMoved, which is raised after
    ''' the drag ends. e.SplitX and e.SplitY carry the splitter's new position, which this body does
    ''' not read.
    ''' </summary>
    Private Sub SplitterMovedHandler01(ByVal sender As Object, ByVal e As SplitterEventArgs)

    End Sub

    Private Sub SplitterMovedHandler02(ByVal sender As Object, ByVal e As SplitterEventArgs)

    End Sub

    Private Sub SplitterMovedHandler03(ByVal sender As Object, ByVal e As SplitterEventArgs)

    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True in a SplitterMoving handler blocks the drag. This body leaves
    ''' Cancel at False, so each move goes ahead.
    ''' </summary>
    Private Sub SplitterMovingHandler01(ByVal sender As Object, ByVal e As SplitterCancelEventArgs)

    End Sub

    ''' <summary>
    ''' If this is attached to SplitContainer.SplitterMoving, it runs on each mouse step of a drag
    ''' rather than once per drag, so any work placed here repeats many times.
    ''' </summary>
    Private Sub SplitterMovingHandler02(ByVal sender As Object, ByVal e As SplitterCancelEventArgs)

    End Sub

    Private Sub SplitterMovingHandler03(ByVal sender As Object, ByVal e As SplitterCancelEventArgs)

    End Sub

    ''' <summary>
    ''' The sender arrives typed as Object, so reading control properties from it needs a cast, such
    ''' as DirectCast, to the control's actual type.
    ''' </summary>
    Private Sub FormEventHandler67(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler68(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler69(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler70(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler71(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler72(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler73(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler74(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler75(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler76(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler77(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler78(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler79(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Because this field is WithEvents, assigning a new PrintDocument to it moves the Handles link
    ''' from the old document to the new one. Nothing runs until the field is assigned.
    ''' </summary>
    Private WithEvents PrintVectorPage As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Print raises BeginPrint, then PrintPage once per page, then EndPrint. With nothing drawn and
    ''' e.HasMorePages left False, a job on PrintVectorPage ends after one blank page.
    ''' </summary>
    Private Sub PrintVectorPageHandler(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintVectorPage.PrintPage

    End Sub

    ''' <summary>
    ''' Kept as a separate document from PrintVectorPage so each print job has its own PrintPage
    ''' handler.
    ''' </summary>
    Private WithEvents PrintImagePage As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' This fires only for PrintImagePage's jobs. Leaving e.HasMorePages False means each such job
    ''' prints a single page.
    ''' </summary>
    Private Sub PrintImagePageHandler(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintImagePage.PrintPage

    End Sub

    Private Sub FormEventHandler82(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler83(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler84(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler85(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler86(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler87(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler88(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler89(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' LinkClickedEventArgs comes from events such as RichTextBox.LinkClicked. The clicked text is
    ''' in e.LinkText, which this body ignores, so clicking a link opens nothing.
    ''' </summary>
    Private Sub LinkClickedHandler(ByVal sender As Object, ByVal e As LinkClickedEventArgs)

    End Sub

    Private Sub FormEventHandler91(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler92(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' It is Private and takes an Integer, so only code within frmMainForm can apply a zoom value.
    ''' The empty body accepts every Integer, zero and negative values included.
    ''' </summary>
    Private Sub ApplyZoomLevel(ByVal zoomLevel As Integer)

    End Sub

    ''' <summary>
    ''' Because this is Public, other types can call it. scale is ByVal, so the caller's variable is
    ''' unaffected whatever the method does with it.
    ''' </summary>
    Public Sub ResizeMain(ByVal scale As Integer)

    End Sub

    Private Sub FormEventHandler94(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler95(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler96(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler97(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler98(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler99(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' An exception thrown here would return to whatever raised the event. The empty body throws
    ''' none.
    ''' </summary>
    Private Sub FormEventHandler100(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler101(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler102(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler103(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler104(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler105(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler106(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler107(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler108(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' This Public handler can be reached from outside the form. Callers may pass any sender, since
    ''' the body reads neither argument.
    ''' </summary>
    Public Sub ToolStageLock_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler109(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler110(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler111(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler112(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler113(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler114(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler115(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler116(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Wiring this method with both Handles and AddHandler, or with AddHandler twice, would run it
    ''' twice per event, because Visual Basic keeps each subscription separately.
    ''' </summary>
    Private Sub FormEventHandler117(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler118(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler119(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler120(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' It takes no parameters and is Private, so it runs only when other code in frmMainForm calls
    ''' it, never as an event handler.
    ''' </summary>
    Private Sub FormStep02()

    End Sub

    Private Sub FormEventHandler122(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler123(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler124(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler125(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler126(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler127(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' An empty body means calls return immediately, so the order in which callers invoke
    ''' FormStep02 and this method has no effect.
    ''' </summary>
    Private Sub FormStep03()

    End Sub

    Private Sub FormEventHandler129(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler130(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler131(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler132(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Always returns True, whatever FirstCall, SimulationType and FinalCall are set to. Callers
    ''' going through IMainForm therefore always get a success result.
    ''' </summary>
    Public Function RunMultiFluxSolution(Optional ByVal FirstCall As Boolean = True, Optional ByVal SimulationType As Integer = 1, Optional FinalCall As Boolean = True) As Boolean Implements IMainForm.RunMultiFluxSolution


        ' Nothing runs before this return, so the call has no side effect on the form, and the
        ' result does not depend on the defaults True, 1 and True.
        Return True

    End Function

    ''' <summary>
    ''' When a control raises this event, the handler runs on the UI thread, so a long body added
    ''' here would freeze the form until it returns.
    ''' </summary>
    Private Sub FormEventHandler133(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler134(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler135(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler136(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler137(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler138(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler139(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler140(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub FormEventHandler141(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Reaching End Sub returns to the event raiser with no effect, so removing this method would
    ''' only break code that references it by name.
    ''' </summary>
    Private Sub FormEventHandler142(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
