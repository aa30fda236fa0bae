' Declares, as one partial part of the main form class, a large set of event handlers and helper
' procedures whose bodies are empty, so calling any of them changes no state and returns at once.
' Most handlers take sender As Object and e As EventArgs. That fits the standard EventHandler
' delegate and, through delegate parameter variance, events that pass a derived argument type. A
' few parameterless Sub procedures, one ByRef menu updater and handlers with KeyPress or
' DevExpress argument types sit among them. The only value produced is the constant True from
' IsAdvancedFindSelectShown; no fields are shared and no call order is required.
Partial Public Class frmMainForm

    ''' <summary>
    ''' Without a Handles clause, this handler runs only when code attaches it with AddHandler or
    ''' calls it directly. Because it is Private, that code must sit in some part of frmMainForm,
    ''' and removing the method breaks any AddressOf reference to it at compile time.
    ''' </summary>
    Private Sub HandleEvent001(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent002(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent003(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent004(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent005(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent006(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent007(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent008(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' RunStep009 takes no parameters, so it cannot read a sender or event data. Visual Basic's
    ''' relaxed delegate conversion still lets it be attached to an EventHandler event, and the
    ''' unused arguments are dropped.
    ''' </summary>
    Private Sub RunStep009()
    End Sub

    Private Sub HandleEvent010(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent011(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent012(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent013(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent014(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent015(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent016(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent017(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent018(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Because e is typed as EventArgs, a handler attached to an event that passes a richer type
    ''' such as MouseEventArgs sees only the base members unless it casts e. A DirectCast to the
    ''' wrong type throws InvalidCastException, while TryCast yields Nothing.
    ''' </summary>
    Private Sub HandleEvent019(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent020(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent021(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent022(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent023(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent024(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent025(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent026(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent027(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent028(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent029(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent030(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent031(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent032(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent033(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent034(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent035(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent036(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent037(sender As Object, e As EventArgs)
    End Sub

    Private Sub RunStep038()
    End Sub

    Private Sub HandleEvent039(sender As Object, e As EventArgs)
    End Sub

    Private Sub RunStep040()
    End Sub

    Private Sub HandleEvent041(sender As Object, e As EventArgs)
    End Sub

    Private Sub RunStep042()
    End Sub

    Private Sub HandleEvent043(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent044(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent045(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent046(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent047(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent048(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent049(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent050(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent051(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent052(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent053(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent054(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent055(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent056(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent057(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' This handler is Friend rather than Private, so any code in the same assembly that holds a
    ''' frmMainForm reference can call it or attach it with AddHandler. Narrowing it to Private
    ''' would break such references at compile time.
    ''' </summary>
    Friend Sub HandleEvent058(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent059(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent060(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The second parameter is KeyPressEventArgs, so this can only be attached to a KeyPress
    ''' event. It cannot be attached to KeyDown or KeyUp, which pass KeyEventArgs. Setting
    ''' e.Handled to True stops the control from processing the character any further.
    ''' </summary>
    Private Sub HandleKeyPress061(sender As Object, e As KeyPressEventArgs)
    End Sub

    ''' <summary>
    ''' sender arrives as Object, so reading control properties needs a cast. When one handler
    ''' serves several controls, sender is the only argument that tells which control raised the
    ''' event.
    ''' </summary>
    Private Sub HandleEvent062(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent063(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent064(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent065(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent066(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent067(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent068(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent069(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent070(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent071(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent072(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent073(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent074(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent075(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent076(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent077(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent078(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent079(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' This function is Public, so code outside the form and outside the assembly can query it, and
    ''' renaming it or changing its return type breaks those callers. It reads no control or field,
    ''' so its answer does not depend on whether any find or select interface is actually visible.
    ''' </summary>
    Public Function IsAdvancedFindSelectShown() As Boolean
        ' The result is constant. For example, a check such as If form.IsAdvancedFindSelectShown()
        ' Then A Else B runs A on every call, and B is never chosen on this result.
        Return True
    End Function

    Private Sub HandleEvent081(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent082(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent083(sender As Object, e As EventArgs)
    End Sub

    Private Sub RunStep084()
    End Sub

    ''' <summary>
    ''' If a handler is attached with AddHandler, detaching it needs RemoveHandler with the same
    ''' AddressOf target. While it stays attached, the event source's delegate list keeps this form
    ''' reachable for as long as the source lives.
    ''' </summary>
    Private Sub HandleEvent085(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent086(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent087(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent088(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent089(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent090(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent091(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent092(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent093(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent094(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent095(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent096(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent097(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent098(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent099(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' RunStep100 has no arguments to check, so no null, empty or out-of-range input case can
    ''' arise. Any caller inside the form can invoke it by name from a handler.
    ''' </summary>
    Private Sub RunStep100()
    End Sub

    Private Sub HandleEvent101(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent102(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent103(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent104(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent105(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Unlike the handlers around it, this one is Public, so any assembly that references this
    ''' one can call it or attach it to an event. Changing its name or signature can break
    ''' callers outside this form.
    ''' </summary>
    Public Sub ToolButtonPerspective_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Handlers run synchronously on the thread that raises the event, which for Windows Forms
    ''' controls is the UI thread. Long work placed here would freeze the form until it returns.
    ''' </summary>
    Private Sub HandleEvent107(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent108(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent109(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent110(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent111(sender As Object, e As EventArgs)
    End Sub

    Private Sub RunStep112()
    End Sub

    Private Sub HandleEvent113(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent114(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent115(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent116(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent117(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent118(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent119(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The parameter is ByRef, so an assignment to menuItem in this method replaces the caller's
    ''' variable, not just the local copy. If the argument is a property rather than a variable,
    ''' Visual Basic copies the value back into the property setter after the call. Switching to
    ''' ByVal changes what callers see whenever menuItem is reassigned.
    ''' </summary>
    Private Sub UpdateMenuItem120(ByRef menuItem As ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' When an event carries no data, e is commonly EventArgs.Empty, a single shared instance. It
    ''' therefore cannot be used to tell one raise of the event from another, or to carry state
    ''' between handlers.
    ''' </summary>
    Private Sub HandleEvent121(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent122(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent123(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent124(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent125(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent126(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent127(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent128(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent129(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent130(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent131(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent132(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent133(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent134(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent135(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent136(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent137(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent138(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent139(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent140(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent141(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent142(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent143(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent144(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent145(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent146(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' RunStep147 is a Sub with no return value and no ByRef parameters, so any effect it has must
    ''' come from side effects on the form. With an empty body, calling it has none.
    ''' </summary>
    Private Sub RunStep147()
    End Sub

    Private Sub HandleEvent148(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent149(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent150(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent151(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent152(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent153(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent154(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Several handlers can be attached to one event, and a multicast delegate invokes them in the
    ''' order they were attached. An exception thrown in one stops the handlers after it from
    ''' running.
    ''' </summary>
    Private Sub HandleEvent155(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The signature fits DevExpress's ItemClickEventHandler, so it can only be attached to a
    ''' DevExpress bar item's ItemClick event. It does not fit a plain Windows Forms Click
    ''' event. The clicked item arrives in e, not in sender.
    ''' </summary>
    Private Sub HandleItemClick156(sender As Object, e As Global.DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
