-- Preco_Item: the value of an invoice item. lTotal TRUE gives the line's total (price x quantity less the
-- item's share of the discount, plus the additions); FALSE gives the unit price after them. The table and
-- mode arguments ('' and 'E' in 003's SELLOUT query) select no variant here.
CREATE OR REPLACE FUNCTION Preco_Item(lTotal boolean, cTabela text, nPreco numeric, nQtde numeric, nDesconto numeric,
                                      nAcrescimo numeric, nFrete numeric, nOutros numeric, cModo text)
RETURNS numeric LANGUAGE sql IMMUTABLE AS $$
   SELECT ROUND(CASE WHEN lTotal THEN nPreco * nQtde - nDesconto + nAcrescimo + nFrete + nOutros
                     WHEN nQtde = 0 THEN nPreco
                     ELSE nPreco + (nAcrescimo + nFrete + nOutros - nDesconto) / nQtde END, 2)
$$;
