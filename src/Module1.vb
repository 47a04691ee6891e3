''' <summary>
''' Shared public fields holding program-wide settings and state, with no logic; the rest of the
''' program reads and writes them directly.
''' </summary>
Module Module1
    Public Directory As String
    Public Textdosyasi As String
    Public YedekTextdosyasi As String
    Public Kartnouzunlugu As Integer
    Public ipPort As String
    Public iP As String
    Public ComPort As String
    Public Baud As Integer
    Public TermNo As Integer
    Public KartNoUzunluk As Integer
    Public Fonksiyonuzunluk As Integer
    Public Model As Integer
    Public Eternet As String
    Public iGLCount As Object
    Public Terminalsayisi As Integer
    ''' <summary>
    ''' A Visual Basic bound of 33 is the top index, so each of these four arrays has 34 slots, 0 to
    ''' 33.
    ''' </summary>
    Public Terminaladlari(33) As String
    Public Terminalnoarray(33) As Integer
    Public iParray(33) As String
    Public pOrtarray(33) As String
    Public Dakikadabir As Integer
    Public Zamanlamasayisi As Integer
    ''' <summary>
    ''' This two-dimensional array has no size until it is ReDim'd.
    ''' </summary>
    Public Zamanlama(,) As String
    Public Dakikadabirbas As DateTime
    Public Gundonumu As DateTime
    Public CurrentForm As Form
    Public Otosil As String
End Module
