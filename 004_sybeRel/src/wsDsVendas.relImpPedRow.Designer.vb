Option Strict Off
Option Explicit On

Partial Public Class wsDsVendas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class relImpPedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIIPIITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIIPIITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIIPIITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIIPIITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIICMITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIICMITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIICMITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIICMITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIRICITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIRICITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIRICITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIRICITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIBRUITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIBRUITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIBRUITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIBRUITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFILIQITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFILIQITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFILIQITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFILIQITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIQAEITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIQAEITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQAEITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIQAEITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFICORITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFICORITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFICORITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFICORITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINLJITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFINLJITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINLJITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFINLJITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIPCUITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIPCUITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIPCUITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIPCUITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIQDVITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIQDVITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIQDVITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIQDVITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIMOTITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIMOTITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIMOTITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIMOTITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFILISITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFILISITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFILISITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFILISITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINPDITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFINPDITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINPDITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFINPDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFITESITE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFITESITEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFITESITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFITESITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESTES() As String
            Get
                If Me.IsCFIDESTESNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablerelImpPed.CFIDESTESColumn),String)
                End If
            End Get
            Set
                Me(Me.tablerelImpPed.CFIDESTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIIPDITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIIPDITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIIPDITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIIPDITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFILOCLIS() As String
            Get
                If Me.IsCFILOCLISNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablerelImpPed.CFILOCLISColumn),String)
                End If
            End Get
            Set
                Me(Me.tablerelImpPed.CFILOCLISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_saida() As Short
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.tipo_saidaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_saida' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.tipo_saidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.QTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTD' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.QTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VLR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.VLRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VLR' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.VLRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.imageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'image' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.imageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINDQEMB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFINDQEMBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINDQEMB' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFINDQEMBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroLinha() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.NumeroLinhaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroLinha' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.NumeroLinhaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroPagina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.NumeroPaginaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroPagina' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.NumeroPaginaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vias() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.ViasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vias' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.ViasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIAMBITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIAMBITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIAMBITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIAMBITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFIDESAMB() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFIDESAMBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFIDESAMB' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFIDESAMBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFINCMITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelImpPed.CFINCMITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFINCMITE' in table 'relImpPed' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerelImpPed.CFINCMITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPROITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIPROITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPROITENull()
            Me(Me.tablerelImpPed.CFIPROITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDESITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIDESITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDESITENull()
            Me(Me.tablerelImpPed.CFIDESITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIEMBITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIEMBITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIEMBITENull()
            Me(Me.tablerelImpPed.CFIEMBITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIFABITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIFABITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIFABITENull()
            Me(Me.tablerelImpPed.CFIFABITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFITRIITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFITRIITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFITRIITENull()
            Me(Me.tablerelImpPed.CFITRIITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIMAQITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIMAQITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIMAQITENull()
            Me(Me.tablerelImpPed.CFIMAQITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIVENITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIVENITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIVENITENull()
            Me(Me.tablerelImpPed.CFIVENITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIOBSITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIOBSITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIOBSITENull()
            Me(Me.tablerelImpPed.CFIOBSITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDATITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIDATITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDATITENull()
            Me(Me.tablerelImpPed.CFIDATITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIQTDITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIQTDITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIQTDITENull()
            Me(Me.tablerelImpPed.CFIQTDITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPRCITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIPRCITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPRCITENull()
            Me(Me.tablerelImpPed.CFIPRCITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIPRLITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIPRLITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIPRLITENull()
            Me(Me.tablerelImpPed.CFIPRLITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDSCITENull() As Boolean
            Return Me.IsNull(Me.tablerelImpPed.CFIDSCITEColumn)
        End Function
        
    End Class
    
End Class
