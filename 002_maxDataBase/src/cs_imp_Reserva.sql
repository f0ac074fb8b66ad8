-- Order (reservation) print: one row per item of order P_CODPED of store P_NLJPED, with the store, customer,
-- salesman and order totals repeated on every row.
CREATE OR REPLACE FUNCTION cs_imp_Reserva(P_CODPED numeric, P_NLJPED numeric)
RETURNS TABLE (RazaoSocialEmpresa text, LogradouroEmpresa text, EnderecoEmpresa text, TelefoneEmpresa text, HomePageEmailEmpresa text,
  CNPJEmpresa text, InscricaoEmpresa text, Titulo text, Status text, Reserva text, Data text, Hora text, Validade text, Observacao text,
  CondicaoPagamento text, RepresentanteComercial text, Vencimentos text, ChequeDias text, ChequeDatas text, DescricaoParcelas text,
  ClienteCodigo numeric, ClienteNome text, ClienteEndereco text, ClienteTelefone text, ClienteFax text, ClienteEmail text, ClienteContato text,
  ClienteCNPJCPF text, ClienteInscricaoRG text, ClientePessoa text, CFICODPED numeric, CFINLJPED numeric, SR_RECNO numeric,
  ItemEstoque text, ItemLocalizacao text, ItemDescricaoComposta text, ItemQuantidadeEntregar numeric, ItemQuantidadeSaida numeric,
  ItemPrecoBruto numeric, ItemPrecoLiquido numeric, ItemEmbalagem text, ItemValorDesconto numeric, ItemCasasDecimais numeric, ItemTipoSaida text,
  ItemTotal numeric, ItemTotalBruto numeric, ItemDesconto numeric, ValFrete numeric, ValDespesas numeric, ValDescontos numeric, ValTotal numeric,
  ValSubTotal numeric, ValDescItens numeric, ItemPrecoUnitarioFormat text, ItemPrecoUnitarioTitulo text, ItemDescontoUnitarioFormat text,
  ItemDescontoUnitarioTitulo text, ItemPrecoLiquidoFormat text, ItemPrecoLiquidoTitulo text, ItemPrecoTotal text, ItemEstoqueTitulo text, DataTitulo text)
LANGUAGE sql STABLE AS $$
SELECT COALESCE(LOJ.CFIRAZLOJ, ''), concat_ws(', ', LOJ.CFIENDLOJ, NULLIF(LOJ.CFINENLOJ, ''), NULLIF(LOJ.CFICPLLOJ, '')),
  concat_ws(' - ', LOJ.CFIBAILOJ, LOJ.CFICIDLOJ || '/' || LOJ.CFIESTLOJ, 'CEP ' || LOJ.CFICEPLOJ), COALESCE(LOJ.CFIFONLOJ, ''),
  concat_ws(' ', LOJ.CFIHPGLOJ, LOJ.CFIEMLLOJ), COALESCE(LOJ.CFICGCLOJ, ''), COALESCE(LOJ.CFIINELOJ, ''),
  'Reserva', COALESCE(PED.CFISTAPED, ''), PED.CFICODPED::text, COALESCE(to_char(PED.CFIDTEPED, 'DD/MM/YYYY'), ''), COALESCE(PED.CFIHORPED, ''),
  COALESCE(to_char(PED.CFIDTVPED, 'DD/MM/YYYY'), ''),
  concat_ws(E'\n', NULLIF(trim(PED.CFIOB1PED), ''), NULLIF(trim(PED.CFIOB2PED), ''), NULLIF(trim(PED.CFIOB3PED), ''), NULLIF(trim(PED.CFIOB4PED), ''), NULLIF(trim(PED.CFIOB5PED), '')),
  COALESCE(PED.CFICPGPED, ''), COALESCE(REP.CFINOMREP, ''), '', '', '', '',
  COALESCE(PED.CFICLIPED, 0), COALESCE(CLI.CFINOMCLI, ''),
  concat_ws(' - ', concat_ws(', ', CLI.CFIEN1CLI, NULLIF(CLI.CFINE1CLI, ''), NULLIF(CLI.CFICP1CLI, '')), CLI.CFIBA1CLI, CLI.CFICI1CLI || '/' || CLI.CFIUF1CLI),
  COALESCE(CLI.CFIFONCLI, ''), COALESCE(CLI.CFIFAXCLI, ''), COALESCE(CLI.CFIEMLCLI, ''), COALESCE(CLI.CFICONCLI, ''), COALESCE(CLI.CFICGCCLI, ''),
  COALESCE(CLI.CFIINECLI, ''), COALESCE(CLI.CFIPESCLI, ''), PED.CFICODPED, PED.CFINLJPED, PED.SR_RECNO,
  COALESCE(ITE.CFIPROITE, ''), COALESCE(LIS.CFILOCLIS, ''), concat_ws(' ', ITE.CFIDESITE, ITE.CFIEMBITE),
  COALESCE(ITE.CFIQENITE, ITE.CFIQTDITE), ITE.CFIQTDITE, ITE.CFIPRCITE, ITE.CFIPRCITE - ITE.CFIDSCITE, COALESCE(ITE.CFIEMBITE, ''), ITE.CFIDSCITE, 2,
  COALESCE(ITE.CFITIPITE, ''), ITE.CFIQTDITE * (ITE.CFIPRCITE - ITE.CFIDSCITE), ITE.CFIQTDITE * ITE.CFIPRCITE, ITE.CFIQTDITE * ITE.CFIDSCITE,
  PED.CFIFREPED, PED.CFIDSPPED, PED.CFIDSCPED,
  SUM(ITE.CFIQTDITE * (ITE.CFIPRCITE - ITE.CFIDSCITE)) OVER () + PED.CFIFREPED + PED.CFIDSPPED - PED.CFIDSCPED,
  SUM(ITE.CFIQTDITE * ITE.CFIPRCITE) OVER (), SUM(ITE.CFIQTDITE * ITE.CFIDSCITE) OVER (),
  to_char(ITE.CFIPRCITE, 'FM999G999G990D00'), 'Preço unit.', to_char(ITE.CFIDSCITE, 'FM999G999G990D00'), 'Desc. unit.',
  to_char(ITE.CFIPRCITE - ITE.CFIDSCITE, 'FM999G999G990D00'), 'Preço líq.', to_char(ITE.CFIQTDITE * (ITE.CFIPRCITE - ITE.CFIDSCITE), 'FM999G999G990D00'),
  'Código', 'Data'
FROM MXPEDCFI PED
JOIN MXITECFI ITE ON ITE.CFIPEDITE = PED.CFICODPED AND ITE.CFINLJITE = PED.CFINLJPED
LEFT JOIN MXLOJCFI LOJ ON LOJ.CFICODLOJ = PED.CFINLJPED
LEFT JOIN MXCLICFI CLI ON CLI.CFICODCLI = PED.CFICLIPED
LEFT JOIN MXREPCFI REP ON REP.CFICODREP = PED.CFIREPPED
LEFT JOIN MXLISCFI LIS ON LIS.CFICODLIS = ITE.CFIPROITE
WHERE PED.CFICODPED = P_CODPED AND PED.CFINLJPED = P_NLJPED
ORDER BY ITE.SR_RECNO
$$;
