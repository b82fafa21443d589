' Form58 is a Windows Forms window whose partial class holds its button and label fields and
' handles its own closing. When the form starts to close, it closes Form59, Form54 and Form55 if
' each is showing. It then calls Form1.DeleteForm. The Closing handler is the only place these
' other forms are touched, and the cleanup runs each time this form closes.
Partial Public Class Form58
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each button is declared WithEvents, so any Sub with a Handles clause naming one of these
    ''' fields is attached when a control is assigned to it and detached when the field is
    ''' reassigned. A field stays Nothing until something assigns it. Being Friend, the fields can
    ''' be reached from other code in the same assembly.
    ''' </summary>
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button361 As System.Windows.Forms.Button
    Friend WithEvents Button362 As System.Windows.Forms.Button
    Friend WithEvents Button363 As System.Windows.Forms.Button
    Friend WithEvents Button364 As System.Windows.Forms.Button
    Friend WithEvents Button365 As System.Windows.Forms.Button
    Friend WithEvents Button366 As System.Windows.Forms.Button
    Friend WithEvents Button367 As System.Windows.Forms.Button
    Friend WithEvents Button368 As System.Windows.Forms.Button
    Friend WithEvents Button369 As System.Windows.Forms.Button
    Friend WithEvents Button370 As System.Windows.Forms.Button
    Friend WithEvents Button371 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    ''' <summary>
    ''' The labels follow the same WithEvents and Friend rules as the buttons. Their order among the
    ''' button fields has no effect on on-screen layout.
    ''' </summary>
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' These later buttons are declared the same way. Any Handles clause for them depends only on
    ''' the field name, not on where the field is declared.
    ''' </summary>
    Friend WithEvents Button372 As System.Windows.Forms.Button
    Friend WithEvents Button373 As System.Windows.Forms.Button
    Friend WithEvents Button374 As System.Windows.Forms.Button
    Friend WithEvents Button375 As System.Windows.Forms.Button
    Friend WithEvents Button376 As System.Windows.Forms.Button
    Friend WithEvents Button377 As System.Windows.Forms.Button

    ''' <summary>
    ''' Closing is raised before the form actually closes. This handler never sets e.Cancel, so
    ''' closing always goes ahead after the cleanup below runs.
    ''' </summary>
    Private Sub form58_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Each companion form is closed only when it is visible, so hidden ones are left alone.
        ' The forms close in a fixed order, Form59 first, then Form54, then Form55.
        If Form59.Visible Then Form59.Close()
        If Form54.Visible Then Form54.Close()
        If Form55.Visible Then Form55.Close()
        ' DeleteForm is called only after the three companion forms have been handled. It runs on
        ' every close of this form, whatever the state of those forms.
        Form1.DeleteForm()
    End Sub
End Class
