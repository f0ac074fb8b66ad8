Imports System.IO
Imports maxUtilitarios.Componentes
Imports maxUtilitarios.Componentes.BancoDados
Imports maxUtilitarios.Componentes.Configuracoes
Imports maxUtilitarios.Componentes.Configuracoes.maxSTD
Imports maxUtilitarios.Extensoes.maxFuncoes
Imports maxUtilitarios.Extensoes.maxSist
Imports maxUtilitarios.Extensoes.maxArray

Module Main

  Private _Conn As maxConexao
  Public mxCFG As maxCFG
  Public cMyIp As String = ""

  ''' <summary>
  ''' Created on first use, which is the call to utiInit.
  ''' </summary>
  Private ReadOnly Property mxConn As maxConexao
    Get
      If _Conn Is Nothing Then
        _Conn = New maxConexao(eConnection.Master, "jalteZo", Nothing, True)
      End If
      Return _Conn
    End Get
  End Property

  <STAThread()>
  Sub Main()

    Dim oFileControl As FileStream = Nothing
    Dim cUnidPadrao As String
    Dim cBDPadrao As String
    Dim oLoja As maxConexaoParametros.Loja

    cUnidPadrao = CStr((maxWinReg.csGetValue("UnidadePadrao", Nothing)))
    cBDPadrao = CStr((maxWinReg.csGetValue("BDPadrao", Nothing)))
    ' When the registry has no value, the connection falls back to the local host and the default
    ' database.
    cUnidPadrao = vDef(cUnidPadrao, "127.0.0.1")
    cBDPadrao = vDef(cBDPadrao, "cs_cardapio")
    '###
    Dim aIP As Object() = GetIpInterno()
    ' In test mode, loopback names are added so a local host can match.
    If lModoTeste Then
      aAdd(aIP, "127.0.0.1", True)
      aAdd(aIP, "localhost", True)
    End If
    '###
    oLoja = CType(maxConexaoParametros.Values(maxConexaoParametros.eServer.master), maxConexaoParametros.Loja)
    With oLoja
      .Host = If(cUnidPadrao.Contains("="), cUnidPadrao.Split("=")(1), cUnidPadrao)
      .Database = If(cBDPadrao.Contains("="), cBDPadrao.Split("=")(1), cBDPadrao)
      If .Host.StartsWith("\\") Then
        ' Nome do servidor manda com duas barras na frente, isso deve ser removido
        .Host = .Host.Substring(2)
        ' Pode ter uma instancia do banco de dados, se sim, retira
        If .Host.Contains("\") Then .Host = .Host.Split("\")(0)
      End If
      ' Verifica se a unidade eh um dos IP configurados
      For i As Integer = 0 To aIP.Length - 1
        ' This is an exact match and the first hit wins. cMyIp stays empty when nothing
        ' matches.
        If String.Equals(.Host, CStr(aIP(i)), StringComparison.OrdinalIgnoreCase) Then
          cMyIp = If(String.Equals(CStr(aIP(i)), "localhost", StringComparison.OrdinalIgnoreCase), "127.0.0.1", CStr(aIP(i)))
          Exit For
        End If
      Next
    End With
    '###

    maxLojAux.maxCFGINI.StartReadINI(Nothing, Nothing)

    mxCFG = New maxCFG(Nothing, True)
    mxCFG.StartCFG(False)

    ' If initialisation fails, the application exits before any form is shown.
    If Not utiInit(oFileControl, mxConn) Then
      Application.Exit()
      Return
    End If

    Application.Run(frmMain)

  End Sub

End Module
