' Displays a local RDLC report in a ReportViewer when the form loads, with every input taken from
' the shared MyVariables values. The caller must set those values before opening the form: the
' report name, the dataset, and the header texts that become report parameters.
Imports Microsoft.Reporting.WinForms

Public Class F_Report
    Dim clsit As SydanexClass = New SydanexClass
    Private Sub F_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim p6 As ReportParameter
            p6 = New ReportParameter("aljehah", MyVariables.aljehah_v)

            Dim p7 As ReportParameter
            p7 = New ReportParameter("MkTb_school", MyVariables.MkTb_school_v)

            Dim p8 As ReportParameter
            p8 = New ReportParameter("School_name", MyVariables.School_name_v)

            Dim p9 As ReportParameter
            p9 = New ReportParameter("Mdeer", MyVariables.Mdeer_v)

            Dim p10 As ReportParameter
            p10 = New ReportParameter("kotah_main_title", MyVariables.kotah_main_title_v)


            'Refresh datasource
            Dim DataSource As ReportDataSource
            DataSource = New ReportDataSource("DataSet1", MyVariables.Rep_Dataset)
            With ReportViewer1
                ' Clearing first leaves MyVariables.Rep_Dataset as the only bound source, under
                ' the name DataSet1, which the report definition must use.
                .LocalReport.DataSources.Clear()
                .LocalReport.DataSources.Add(DataSource)
                ' The resource name is built by prefixing Report_V, for example
                ' "Rep_mosherat_kotah.rdlc" resolves to "TelbeTia.Rep_mosherat_kotah.rdlc".
                .LocalReport.ReportEmbeddedResource = "TelbeTia." + MyVariables.Report_V
                .LocalReport.EnableExternalImages = True
                .LocalReport.SetParameters(p6)
                .LocalReport.SetParameters(p7)
                .LocalReport.SetParameters(p8)
                .LocalReport.SetParameters(p9)
                ' p10 is built for every report but set only for this one, so other reports need
                ' no kotah_main_title parameter.
                If MyVariables.Report_V = "Rep_mosherat_kotah.rdlc" Then
                    .LocalReport.SetParameters(p10)
                End If
                .SetDisplayMode(DisplayMode.PrintLayout)
                .RefreshReport()
            End With

        Catch ex As Exception
            ' Any load failure, such as a bad resource or parameter name, is only reported in a
            ' message box.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
