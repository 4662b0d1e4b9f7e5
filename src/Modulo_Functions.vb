' Recomputes CPF and PIS check digits from fixed character positions of a string, and strips
' separators from formatted numbers; the functions share no state.
Imports System.Data.OleDb

Module Modulo_Functions

    Function Calc_CPF(ByVal Valor As String) As Boolean
        Dim D1, D2, I, DV1, DV2 As Integer
        'Calculo do primeiro digito
        D1 = 0
        DV1 = 11 - 1
        ' Weights run from 10 down to 2 over the first nine characters, and Val turns any
        ' non-digit into 0.
        For I = 1 To 11 - 2
            D1 = D1 + Val(Mid(Valor, I, 1)) * DV1
            DV1 = DV1 - 1
        Next I

        'Calculo do segundo digito
        D2 = 0
        DV2 = 11
        For I = 1 To 11 - 1
            D2 = D2 + Val(Mid(Valor, I, 1)) * DV2
            DV2 = DV2 - 1
        Next I

        ' For "11111111111", D1 = 54*10 Mod 11 = 1 and D2 = 65*10 Mod 11 = 1, which match
        ' characters 10 and 11, so the result is True.
        D1 = ((D1 * 10) Mod 11)
        D2 = ((D2 * 10) Mod 11)

        If D1 = 10 Then D1 = 0
        If D2 = 10 Then D2 = 0
        Calc_CPF = True
        If Not Val(Mid(Valor, 11 - 1, 1)) = D1 Then 'validação do primeiro digito
            Calc_CPF = False
        End If
        If Not Val(Mid(Valor, 11, 1)) = D2 Then 'validação do segundo digito
            Calc_CPF = False
        End If
    End Function

    Function Calc_PIS(ByVal Valor As String) As Boolean
        Dim Contador, Digitos As Integer
        Dim Multiplicadores As String
        Multiplicadores = "3298765432"

        'Calculo o Digitos

        Digitos = 0

        For Contador = 1 To 10
            Digitos = Digitos + Val(Mid(Valor, Contador, 1)) * Val(Mid(Multiplicadores, Contador, 1))
        Next

        ' Mod binds looser than *, so this is (sum*10) Mod 11, the same as in Calc_CPF.
        Digitos = (Digitos * 10 Mod 11)
        If Digitos = 10 Then Digitos = 0

        Calc_PIS = True

        'Validação do primeiro digito

        If Val(Mid(Valor, 11, 1)) <> Digitos Then
            Calc_PIS = False
        End If
    End Function

    Function Fg_ConvNumero(ByVal Str As String) As String
        ' Only these four separators are removed, and Trim drops outer spaces but not inner ones.
        Str = Replace(Str, ".", "")
        Str = Replace(Str, "-", "")
        Str = Replace(Str, ",", "")
        Str = Replace(Str, "/", "")
        Return Trim(Str)
    End Function

End Module
