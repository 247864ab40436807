Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The landfill report (a .rpt in the original): the tables it reads from resol.mdb and the
''' parameters frmRelatorioAterro sets, each the project's code.
''' </summary>
Public Class Relatorio_Aterro
    Inherits ReportClass

    Public Sub New()
        MyBase.New(New String() {"Projeto", "Contato", "Constantes", "Vazao_Aterro", "Potencia_Aterro", "Carbono_Grafico", _
                                 "Grafico_Analise", "Resumo", "dscoleta", "dsGasometro", "Registro_Foto_Aterro", "Registro_Foto_Aterro_Viz"}, _
                   Split("@numero1 @const @gerenciamento @numero3 @numero6 @numero7 @numero8 @pot @trat @numero81 @coleta @transporte " & _
                         "@gasometro @compressao @queimador @tabela @foto @foto1 @recup @recuperada @investimento_ @credit @biogas_uso " & _
                         "@uso_gas @gas_grafico @gas_eletricidade @eletricidade_grafico"))
    End Sub
End Class
