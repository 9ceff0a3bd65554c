''' <summary>
''' The operation the help forms show: addizione for FrmHelp2 (else subtraction), moltiplicazione
''' for FrmHelp3 (else division). The game's SOS Calcolo item sets it before opening the help.
''' </summary>
Public Module Operazioni
    Public addizione As Boolean
    Public moltiplicazione As Boolean
End Module
