' Stand-in for maxLib.maxRestaurante.maxCysania (the maker's restaurant library): the status of a
' table's bill request (MXRPACFI.CFISTARPA). 005 reads Imprimir/Interno/ErroEnvio, 008 reads
' EmAndamentoImpressao/ImpressaoConcuida/ImpressaoAguardando; the numbers are this stand-in's.
Namespace maxLib.maxRestaurante
    Public Class maxCysania
        Public Enum eStatusRPA
            Interno = 0
            Imprimir = 1
            ErroEnvio = 2
            ImpressaoAguardando = 3
            EmAndamentoImpressao = 4
            ImpressaoConcuida = 5
        End Enum
    End Class
End Namespace
