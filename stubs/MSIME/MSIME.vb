' Stand-in for the Microsoft IME's COM reader (MSIME.MSIMEJPNClass / IFELanguage), which can't be
' had here. GetPhonetic hands the text to Debian's kakasi and returns its reading in hiragana.

Public Interface IFELanguage
    Sub Open()
    Function GetPhonetic(ByVal str As String, ByVal start As Integer, ByVal length As Integer) As String
    Sub Close()
End Interface

Public Class MSIMEJPNClass
    Implements IFELanguage

    Private blnOpen As Boolean

    Public Sub Open() Implements IFELanguage.Open
        blnOpen = True
    End Sub

    Public Sub Close() Implements IFELanguage.Close
        blnOpen = False
    End Sub

    ''' <summary>The reading of str from position start (1-based), length characters (-1: to the end).</summary>
    Public Function GetPhonetic(ByVal str As String, ByVal start As Integer, ByVal length As Integer) As String Implements IFELanguage.GetPhonetic
        If Not blnOpen Then Throw New InvalidOperationException("IFELanguage is not open")
        Dim text As String = If(length < 0, Mid(str, start), Mid(str, start, length))
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("EUC-JP")
        Dim psi As New System.Diagnostics.ProcessStartInfo("kakasi", "-JH -KH -i euc -o euc")
        psi.UseShellExecute = False
        psi.RedirectStandardInput = True
        psi.RedirectStandardOutput = True
        psi.StandardOutputEncoding = enc
        Using p As System.Diagnostics.Process = System.Diagnostics.Process.Start(psi)
            Dim bytes() As Byte = enc.GetBytes(text)
            p.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
            p.StandardInput.Close()
            Dim reading As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return reading.TrimEnd(ControlChars.Cr, ControlChars.Lf)
        End Using
    End Function
End Class
