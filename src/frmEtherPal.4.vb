' Packs the low byte of one integer above a 16-bit word to form a single integer.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO.Ports
Partial Friend Class frmEtherPal
    Inherits System.Windows.Forms.Form

    Private Function MixInteger(ByVal HiWord As Integer, ByVal LoWord As Integer) As Integer
        ' Only the low 8 bits of HiWord are kept and shifted up 16 bits, so HiWord &H1234 and
        ' LoWord &H5678 give &H345678.
        MixInteger = ((HiWord And &HFF&) * 65536)
        MixInteger = MixInteger + LoWord
    End Function

End Class
