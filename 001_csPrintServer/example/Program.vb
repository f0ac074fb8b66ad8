' 001's short example: prints one document through a print DAO made from csParamPrinter.assemblyType.
' Usage: csPrintServerExample.exe <DAO: csRelImpPedDAO | csRelImpRomDAO | csRelImpPedEntregaDAO |
'        csRelImpressaoTransferenciaDAO> <SR_RECNO> [printer] [copies]
' The export file is written to the folder of INI setting [Sistema] PastaRelatorios (MXCFGCFI.INI beside the
' program; default relatorios/ there).
Imports csPrintServer

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.WriteLine("usage: csPrintServerExample <DAO class> <SR_RECNO> [printer] [copies]")
            Return 2
        End If
        Dim oParam As New Model.csParamPrinter(CLng(args(1)), If(args.Length > 2, args(2), ""),
                                               If(args.Length > 3, CInt(args(3)), CType(Nothing, Integer?)),
                                               GetType(DAO.csRelImpDAO).Assembly.GetType("csPrintServer.DAO." & args(0), True, True))
        Call New maxUtilitarios.Componentes.Configuracoes.maxCFG().StartCFG()
        Using oViewer As New Microsoft.Reporting.WinForms.ReportViewer
            Dim oDAO = DirectCast(Activator.CreateInstance(oParam.assemblyType, oViewer), DAO.csRelImpDAO)
            oDAO.mxParametros = oParam
            If Not oDAO.GetDados() Then
                Console.WriteLine("{0}: nothing to print for record {1}", args(0), oParam.nRecno)
                Return 1
            End If
            oDAO.GenerateRDLC()
            Console.WriteLine("{0}: printed {1}", args(0), oDAO.Imprimir())
        End Using
        Return 0
    End Function
End Module
