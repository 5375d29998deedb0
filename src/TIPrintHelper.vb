Imports System.Data.Common
Imports Fennoren.Web.Help.Helper
Namespace Global.Fennoren.Web.Util4TIPrint
    ''' <summary>
    ''' Reads a transfer-in for its print and formats amounts for it.
    ''' </summary>
    Public Class TIPrintHelper
        Private Shared ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>
        ''' The Format string for that many decimals: 2 gives "0.00", 0 gives "0".
        ''' </summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Integer) As String
            If precision <= 0 Then
                Return "0"
            End If
            Return "0." & New String("0"c, precision)
        End Function

        ''' <summary>
        ''' The transfer-in's details as BillInfo XML, found by ht's BillDate, BNumber, BSeries,
        ''' SCode (receiving store) and FromStore. mode "Header" gives one BillHeader a product
        ''' line; "BillHeaderTotal" gives the bill's one BillHeaderTotal.
        ''' </summary>
        Public Shared Function GetTInDetails4PrintNew(ByVal con As DbConnection, ByVal ht As Hashtable, ByVal mode As String) As String
            Return CallProcedure(con, "ssp_GetTInDetails4PrintNew", ht("BillDate"), ht("BNumber"), ht("BSeries"), ht("SCode"), ht("FromStore"), mode)
        End Function

        ''' <summary>
        ''' The transfer-in's product lines as XML, found by ht's gDate, gNumber, gSeries, SCode and
        ''' FSCode.
        ''' </summary>
        Public Shared Function GetTransferInCopyDetail4PrintNew(ByVal con As DbConnection, ByVal ht As Hashtable, ByVal n As Integer) As String
            Return CallProcedure(con, "ssp_GetTransferInCopyDetail4PrintNew", ht("gDate"), ht("gNumber"), ht("gSeries"), ht("SCode"), ht("FSCode"))
        End Function

        ''' <summary>
        ''' The whole-rupee amount in words with Indian grouping: 125000 gives
        ''' "Rupees One Lakh Twenty Five Thousand Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal amount As Long) As String
            If amount = 0 Then
                Return "Rupees Zero Only"
            End If
            Return "Rupees " & NumberInWords(amount) & " Only"
        End Function

        Private Shared Function NumberInWords(ByVal number As Long) As String
            If number >= 10000000 Then
                Return (NumberInWords(number \ 10000000) & " Crore " & NumberInWords(number Mod 10000000)).Trim()
            ElseIf number >= 100000 Then
                Return (NumberInWords(number \ 100000) & " Lakh " & NumberInWords(number Mod 100000)).Trim()
            ElseIf number >= 1000 Then
                Return (NumberInWords(number \ 1000) & " Thousand " & NumberInWords(number Mod 1000)).Trim()
            ElseIf number >= 100 Then
                Return (Ones(CInt(number \ 100)) & " Hundred " & NumberInWords(number Mod 100)).Trim()
            ElseIf number >= 20 Then
                Return (Tens(CInt(number \ 10)) & " " & Ones(CInt(number Mod 10))).Trim()
            End If
            Return Ones(CInt(number))
        End Function
    End Class
End Namespace
