' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not to
' be had here. It holds only the member that the program calls: VB6.ShowForm.
Namespace VB6
    Public Module FormDisplay
        ''' <summary>Shows a form as VB6 did: style 1 modally over the owner, any other style modeless.</summary>
        Public Sub ShowForm(ByVal form As System.Windows.Forms.Form, ByVal style As Integer, ByVal owner As System.Windows.Forms.Form)
            If style = 1 Then
                form.ShowDialog(owner)
            Else
                form.Show(owner)
            End If
        End Sub
    End Module
End Namespace
