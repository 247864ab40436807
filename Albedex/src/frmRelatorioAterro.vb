' Shows a Relatorio_Aterro Crystal Reports report in the form's viewer when the form loads. The
' load handler first points each database table of the report at resol.mdb in the application's
' startup folder. It then feeds the project number held in Num_Cod_Projeto into every named report
' parameter, and only after that hands the report to CrystalReportViewer1. Any exception raised
' along the way is caught and shown in a message box rather than passed on.
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmRelatorioAterro

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmRelatorioAterro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cont As Integer
            Dim MyLogin As TableLogOnInfo
            ' A new report object is created on each load, so the logon info and parameter values
            ' set below apply only to this instance.
            Dim MyReport As New Relatorio_Aterro

            MyLogin = New CrystalDecisions.Shared.TableLogOnInfo
            ' Runs once per table, with cont going from 0 to Count - 1: three tables get indexes
            ' 0, 1 and 2, and with no tables the body is skipped. The same MyLogin object is
            ' applied to every table.
            For cont = 0 To MyReport.Database.Tables.Count - 1
                ' endereco_bd is overwritten on every pass with the same startup path, so all
                ' tables get the same server name: a startup folder X gives X\resol.mdb.
                endereco_bd = Application.StartupPath
                MyLogin.ConnectionInfo.ServerName = endereco_bd & "\resol.mdb"
                MyReport.Database.Tables(cont).ApplyLogOnInfo(MyLogin)
            Next

            ' Two value lists carry the same project number. CurValues1 goes only to @numero1,
            ' while CurValues is shared by every other parameter below.
            Dim CurValues As New ParameterValues
            Dim CurValues1 As New ParameterValues
            Dim CurValue As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim CurValue1 As New CrystalDecisions.Shared.ParameterDiscreteValue

            CurValue1.Value = Num_Cod_Projeto
            CurValue.Value = Num_Cod_Projeto

            CurValues.Add(CurValue)
            CurValues1.Add(CurValue1)

            ' Item finds each parameter by name, so a name the report lacks raises an exception.
            ' The Catch then handles it, and ReportSource is never set for this load.
            MyReport.DataDefinition.ParameterFields.Item("@numero1").ApplyCurrentValues(CurValues1)
            MyReport.DataDefinition.ParameterFields.Item("@const").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@gerenciamento").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@numero3").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@numero6").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@numero7").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@numero8").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@pot").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@trat").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@numero81").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@coleta").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@transporte").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@gasometro").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@compressao").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@queimador").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@tabela").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@foto").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@foto1").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@recup").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@recuperada").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@investimento_").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@credit").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@biogas_uso").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@uso_gas").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@gas_grafico").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@gas_eletricidade").ApplyCurrentValues(CurValues)
            MyReport.DataDefinition.ParameterFields.Item("@eletricidade_grafico").ApplyCurrentValues(CurValues)

            CrystalReportViewer1.DisplayGroupTree = False

            CrystalReportViewer1.ReportSource = MyReport

        Catch ex As Exception
            ' Shows only the exception message, with "General Error" as the title.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    Private Sub frmRelatorioAterro_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub


End Class
