''' <summary>
''' Checks the program's validators on fixed inputs. Each rejected CPF or PIS differs from an
''' accepted one in a single check digit. Fg_ConvNumero drops punctuation and outer spaces but keeps
''' inner spaces and letters, and turns a blank CPF mask into an empty string.
''' </summary>
Public Class Funcoes
    <Fact>
    Public Sub Calc_CPF_aceita_os_digitos_certos_e_recusa_um_errado()
        Assert.True(Calc_CPF("52998224725"))
        Assert.False(Calc_CPF("52998224715"))
        Assert.False(Calc_CPF("52998224724"))
    End Sub

    <Fact>
    Public Sub Calc_PIS_aceita_o_digito_certo_e_recusa_um_errado()
        Assert.True(Calc_PIS("10112345678"))
        Assert.False(Calc_PIS("10112345679"))
    End Sub

    <Fact>
    Public Sub Fg_ConvNumero_tira_a_pontuacao_e_as_pontas()
        Assert.Equal("52998224725", Fg_ConvNumero("529.982.247-25"))
        Assert.Equal("1 2a", Fg_ConvNumero(" 1 2,a/ "))
        Assert.Equal("", Fg_ConvNumero("   .   .   -"))
    End Sub
End Class
