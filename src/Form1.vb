' Converts the positive whole number typed into InputNumero into Roman numerals when Consultar is
' clicked. CalculaNumeroRomano splits the decimal text into thousands, hundreds, tens and units,
' and sends each digit to DevuelveNumeros with a position from 4 down to 1. It appends the pieces
' in that order. Thousands have no upper limit, so 4000 gives MMMM.
Imports System.Text

Public Class Form1

    Private Sub Consultar_Click(sender As Object, e As EventArgs) Handles Consultar.Click

        Dim Numero As Integer
        ' Non-numeric, zero or negative input clears the result, so CalculaNumeroRomano only ever
        ' receives positive values.
        ResultadoTexto.Text = If(Integer.TryParse(InputNumero.Text, Numero) AndAlso Numero > 0, CalculaNumeroRomano(Numero), "")
    End Sub

    Public Function CalculaNumeroRomano(ByVal ElNumero As Integer) As String

        Dim Resultado As New StringBuilder
        Dim Cifras As String = ElNumero.ToString
        Dim Centenas As Integer
        Dim Miles As Integer
        Dim Decenas As Integer

        If Cifras.Length > 2 Then

            ' The hundreds digit is the third from the right; for "1994", Substring(1, 1) gives 9.
            Centenas = CInt(Cifras.Substring(Cifras.Length - 3, 1))
        End If

        If Cifras.Length > 3 Then

            ' Everything left of the last three digits counts as thousands, so 12345 gives Miles =
            ' 12.
            Miles = CInt(Cifras.Substring(0, Cifras.Length - 3))
        End If

        If Cifras.Length > 1 Then

            Decenas = CInt(Cifras.Substring(Cifras.Length - 2, 1))
        End If

        ' Digits absent from short numbers stay 0, and DevuelveNumeros returns an empty string for
        ' those.
        Resultado.Append(DevuelveNumeros(4, Miles))
        Resultado.Append(DevuelveNumeros(3, Centenas))
        Resultado.Append(DevuelveNumeros(2, Decenas))
        Resultado.Append(DevuelveNumeros(1, CInt(Cifras.Substring(Cifras.Length - 1))))

        Return Resultado.ToString
    End Function
    Public Function DevuelveNumeros(ByVal Posicion As Integer, ByVal Numero As Integer) As String

        ' The symbols are ordered by value, so each position uses its one, five and ten symbols at
        ' fixed offsets.
        Dim Numeros() = {"I", "V", "X", "L", "C", "D", "M"}

        Select Case Posicion

            Case 1

                ' For a unit digit of 7, this goes to the >= 5 branch and gives "V" plus two "I",
                ' which is "VII".
                If Numero = 9 Then

                    Return Numeros(0) & Numeros(2)

                ElseIf Numero >= 5 Then

                    Return Numeros(1) & New StringBuilder(2).Insert(0, Numeros(0), Numero - 5).ToString

                ElseIf Numero = 4 Then

                    Return Numeros(0) & Numeros(1)

                ElseIf Numero > 0 Then

                    Return New StringBuilder(Numero).Insert(0, Numeros(0), Numero).ToString

                End If

            Case 2

                If Numero = 9 Then

                    Return Numeros(2) & Numeros(4)

                ElseIf Numero >= 5 Then

                    Return Numeros(3) & New StringBuilder(10).Insert(0, Numeros(2), Numero - 5).ToString

                ElseIf Numero = 4 Then

                    Return Numeros(2) & Numeros(3)

                ElseIf Numero > 0 Then

                    Return New StringBuilder(Numero * 10).Insert(0, Numeros(2), Numero).ToString

                End If

            Case 3

                If Numero = 9 Then

                    Return Numeros(4) & Numeros(6)

                ElseIf Numero >= 5 Then

                    Return Numeros(5) & New StringBuilder(200).Insert(0, Numeros(4), Numero - 5).ToString

                ElseIf Numero = 4 Then

                    Return Numeros(4) & Numeros(5)

                ElseIf Numero > 0 Then

                    Return New StringBuilder(Numero * 100).Insert(0, Numeros(4), Numero).ToString

                End If

            Case 4

                ' Thousands have no five-symbol, so M is repeated Numero times.
                If Numero > 0 Then

                    Return New StringBuilder(Numero * 1000).Insert(0, Numeros(6), Numero).ToString

                End If

        End Select

        ' Reached when the digit is 0.
        Return ""
    End Function


End Class
