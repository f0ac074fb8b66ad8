-- Packing list of a delivery order: the rows of cs_imp_Reserva plus the carrier and the delivery order (MXPETCFI
-- of type PED) of the same order.
CREATE OR REPLACE FUNCTION cs_imp_Romaneio(P_CODPED numeric, P_NLJPED numeric)
RETURNS TABLE (RazaoSocialEmpresa text, LogradouroEmpresa text, EnderecoEmpresa text, TelefoneEmpresa text, HomePageEmailEmpresa text,
  CNPJEmpresa text, InscricaoEmpresa text, Titulo text, Status text, Reserva text, Data text, Hora text, Validade text, Observacao text,
  CondicaoPagamento text, RepresentanteComercial text, Vencimentos text, ChequeDias text, ChequeDatas text, DescricaoParcelas text,
  ClienteCodigo numeric, ClienteNome text, ClienteEndereco text, ClienteTelefone text, ClienteFax text, ClienteEmail text, ClienteContato text,
  ClienteCNPJCPF text, ClienteInscricaoRG text, ClientePessoa text, CFICODPED numeric, CFINLJPED numeric, SR_RECNO numeric,
  ItemEstoque text, ItemLocalizacao text, ItemDescricaoComposta text, ItemQuantidadeEntregar numeric, ItemQuantidadeSaida numeric,
  ItemPrecoBruto numeric, ItemPrecoLiquido numeric, ItemEmbalagem text, ItemValorDesconto numeric, ItemCasasDecimais numeric, ItemTipoSaida text,
  ItemTotal numeric, ItemTotalBruto numeric, ItemDesconto numeric, ValFrete numeric, ValDespesas numeric, ValDescontos numeric, ValTotal numeric,
  ValSubTotal numeric, ValDescItens numeric, ItemPrecoUnitarioFormat text, ItemPrecoUnitarioTitulo text, ItemDescontoUnitarioFormat text,
  ItemDescontoUnitarioTitulo text, ItemPrecoLiquidoFormat text, ItemPrecoLiquidoTitulo text, ItemPrecoTotal text, ItemEstoqueTitulo text, DataTitulo text,
  ItemPrecoTotalTitulo text, TransportadoraCodigo numeric, TransportadoraNome text, TransportadoraEndereco text, DepositoRetirada text,
  EntregaCodigo numeric, EntregaPrioridade text, EntregaData text, EntregaHorario text)
LANGUAGE sql STABLE AS $$
SELECT R.*, 'Total', COALESCE(PED.CFITRAPED, 0), COALESCE(TRA.CFINOMTRA, ''), COALESCE(TRA.CFIENDTRA, ''), COALESCE(DEP.CFIFANLOJ, ''),
  COALESCE(PET.CFICODPET, 0), COALESCE(PET.CFIPRIPET, ''), COALESCE(to_char(PET.CFIDENPET, 'DD/MM/YYYY'), ''), COALESCE(PET.CFIHORPET, '')
FROM cs_imp_Reserva(P_CODPED, P_NLJPED) R
JOIN MXPEDCFI PED ON PED.CFICODPED = P_CODPED AND PED.CFINLJPED = P_NLJPED
LEFT JOIN MXTRACFI TRA ON TRA.CFICODTRA = PED.CFITRAPED
LEFT JOIN MXPETCFI PET ON PET.CFIPEDPET = PED.CFICODPED AND PET.CFINLJPET = PED.CFINLJPED AND PET.CFITIPPET = 'PED'
LEFT JOIN MXLOJCFI DEP ON DEP.CFICODLOJ = PET.CFIDEPPET
$$;
