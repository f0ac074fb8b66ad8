Imports Devart.Data.PostgreSql
Imports Microsoft.Reporting.WinForms

Namespace DAO
    ''' <summary>
    ''' Base of the print DAOs. The caller sets mxParametros, then calls GetDados, GenerateRDLC and
    ''' Imprimir, which hands the set-up report (layout, title, sources, callback) to the printing
    ''' component oPrinter.
    ''' </summary>
    Public MustInherit Class csRelImpDAO
        Public Property mxParametros As Model.csParamPrinter
        Protected oPrinter As maxLib.maxGerencial.maxRelImpressao

        Public Sub New(ByRef localReport As ReportViewer)
            oPrinter = New maxLib.maxGerencial.maxRelImpressao(localReport, maxReportTemplates.Get_EmbeddedResource.GetRdlcAssembly())
        End Sub

        ''' <summary>Names the printed document; the confirmation callback receives it.</summary>
        Protected Overridable ReadOnly Property URL As String
            Get
                Return Me.GetType.Name
            End Get
        End Property

        ''' <summary>Loads the report's rows; False when there is nothing to print.</summary>
        Public MustOverride Function GetDados() As Boolean

        ''' <summary>Reads the rows of a query; the DAOs that query through a reader override it.</summary>
        Public Overridable Sub AddBind(reader As PgSqlDataReader)
            reader.Close()
        End Sub

        ''' <summary>The setup every report shares: document name, printer and copies.</summary>
        Public Overridable Sub GenerateRDLC()
            With oPrinter.mxImpresso
                .URL = URL
                .ImpressoraDireta = mxParametros.cNameDirectPrinter
                .CopiasImpressoraDireta = mxParametros.nQtdCopiesDirectPrinter
            End With
        End Sub

        ''' <summary>The company logo printed in the header: 006's default logo.</summary>
        Protected Function DefImageEmpresa() As Byte()
            Using oRes As New maxReportTemplates.Get_EmbeddedResource, st = oRes.GetDefaultLogo(), ms As New IO.MemoryStream
                st.CopyTo(ms)
                Return ms.ToArray
            End Using
        End Function

        ''' <summary>Prints (or exports) the report set up by GenerateRDLC; returns the file written.</summary>
        Public Function Imprimir() As String
            Return oPrinter.Imprimir()
        End Function
    End Class
End Namespace
