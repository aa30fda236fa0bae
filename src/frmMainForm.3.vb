Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In these handlers e is the sender and f holds the event data, matching the (sender,
    ''' args) order of EventHandler. Inside a handler body, e is not the EventArgs.
    ''' </summary>
    Private Sub HandleEvent001(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent002(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent003(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent004(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent005(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent006(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent007(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent008(e As Object, f As EventArgs)
    End Sub

    ''' <summary>
    ''' The RunStep methods take no parameters, so they cannot be attached directly to an
    ''' EventHandler-based event. They can only be called from code.
    ''' </summary>
    Private Sub RunStep009()
    End Sub

    Private Sub HandleEvent010(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent011(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent012(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent013(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent014(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent015(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent016(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent017(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent018(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent019(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent020(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent021(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent022(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent023(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent024(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent025(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent026(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent027(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent028(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent029(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent030(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent031(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent032(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent033(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent034(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent035(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent036(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent037(e As Object, f As EventArgs)
    End Sub

    Private Sub RunStep038()
    End Sub

    Private Sub HandleEvent039(e As Object, f As EventArgs)
    End Sub

    Private Sub RunStep040()
    End Sub

    Private Sub HandleEvent041(e As Object, f As EventArgs)
    End Sub

    Private Sub RunStep042()
    End Sub

    Private Sub HandleEvent043(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent044(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent045(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent046(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent047(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent048(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent049(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent050(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent051(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent052(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent053(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent054(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent055(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent056(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent057(e As Object, f As EventArgs)
    End Sub

    ''' <summary>
    ''' This handler is Friend rather than Private, so other types in the same assembly may call
    ''' it or attach it to their events. Renaming it or changing its parameters can break code
    ''' outside this form.
    ''' </summary>
    Friend Sub HandleEvent058(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent059(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent060(e As Object, f As EventArgs)
    End Sub

    ''' <summary>
    ''' The second parameter is KeyPressEventArgs, so this can only be attached to a KeyPress
    ''' event. It cannot be attached to KeyDown or KeyUp, which pass KeyEventArgs. Setting
    ''' f.Handled to True stops the control from processing the character any further.
    ''' </summary>
    Private Sub HandleKeyPress061(e As Object, f As KeyPressEventArgs)
    End Sub

    Private Sub HandleEvent062(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent063(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent064(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent065(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent066(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent067(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent068(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent069(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent070(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent071(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent072(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent073(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent074(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent075(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent076(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent077(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent078(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent079(e As Object, f As EventArgs)
    End Sub

    ''' <summary>
    ''' This always returns True and reads no state. Any caller that shows or hides the advanced
    ''' find and select feature based on this will therefore always show it. A caller that
    ''' expects False at some point will never get it from this method.
    ''' </summary>
    Public Function IsAdvancedFindSelectShown() As Boolean
        Return True
    End Function

    Private Sub HandleEvent081(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent082(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent083(e As Object, f As EventArgs)
    End Sub

    Private Sub RunStep084()
    End Sub

    Private Sub HandleEvent085(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent086(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent087(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent088(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent089(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent090(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent091(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent092(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent093(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent094(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent095(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent096(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent097(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent098(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent099(e As Object, f As EventArgs)
    End Sub

    Private Sub RunStep100()
    End Sub

    Private Sub HandleEvent101(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent102(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent103(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent104(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent105(e As Object, f As EventArgs)
    End Sub

    ''' <summary>
    ''' Unlike the handlers around it, this one is Public and uses the usual sender and e names,
    ''' so e here is the EventArgs. Any assembly that references this one can call it or attach
    ''' it to an event. Changing its name or signature can break callers outside this form.
    ''' </summary>
    Public Sub ToolButtonPerspective_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleEvent107(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent108(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent109(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent110(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent111(e As Object, f As EventArgs)
    End Sub

    Private Sub RunStep112()
    End Sub

    Private Sub HandleEvent113(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent114(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent115(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent116(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent117(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent118(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent119(e As Object, f As EventArgs)
    End Sub

    ''' <summary>
    ''' The parameter is ByRef, so an assignment to e inside this method replaces the caller's
    ''' variable, not just the local copy. If the argument is a property rather than a variable,
    ''' Visual Basic copies the value back into the property setter after the call. Switching to
    ''' ByVal changes what callers see whenever e is reassigned.
    ''' </summary>
    Private Sub UpdateMenuItem120(ByRef e As ToolStripMenuItem)
    End Sub

    Private Sub HandleEvent121(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent122(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent123(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent124(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent125(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent126(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent127(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent128(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent129(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent130(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent131(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent132(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent133(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent134(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent135(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent136(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent137(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent138(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent139(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent140(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent141(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent142(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent143(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent144(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent145(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent146(e As Object, f As EventArgs)
    End Sub

    Private Sub RunStep147()
    End Sub

    Private Sub HandleEvent148(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent149(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent150(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent151(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent152(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent153(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent154(e As Object, f As EventArgs)
    End Sub

    Private Sub HandleEvent155(e As Object, f As EventArgs)
    End Sub

    ''' <summary>
    ''' The signature fits DevExpress's ItemClickEventHandler, so it can only be attached to a
    ''' DevExpress bar item's ItemClick event. It does not fit a plain Windows Forms Click
    ''' event. The clicked item arrives in f, not in e.
    ''' </summary>
    Private Sub HandleItemClick156(e As Object, f As Global.DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
