' Stand-in for the third-party TCS.TCSEdit2005 numeric text box, which no registry serves.
' It holds only the four members that FrmDiagnostic's designer sets, each doing its work.
Public Class TCSEdit2005
    Inherits TextBox

    ''' <summary>Only digits and editing keys may be typed.</summary>
    Public Property Numerico As Boolean

    ''' <summary>When set, typing is limited to these characters.</summary>
    Public Property CaratteriConsentiti As String

    ''' <summary>When set, validation refuses a value above ValoreMassimo.</summary>
    Public Property TestValori As Boolean

    Public Property ValoreMassimo As Double

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If Not Char.IsControl(e.KeyChar) Then
            If Numerico AndAlso Not Char.IsDigit(e.KeyChar) Then e.Handled = True
            If Not String.IsNullOrEmpty(CaratteriConsentiti) AndAlso CaratteriConsentiti.IndexOf(e.KeyChar) < 0 Then e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub

    Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
        Dim valore As Double
        If TestValori AndAlso Double.TryParse(Text, valore) AndAlso valore > ValoreMassimo Then e.Cancel = True
        MyBase.OnValidating(e)
    End Sub
End Class
