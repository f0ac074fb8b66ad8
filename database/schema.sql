-- Tables that the jobs use, in their plainest form: MX<ALIAS>CFI, columns CFI<xxx><ALIAS>, SR_RECNO.
-- Loaded by database/setup.sh into cs_cardapio. Functions and procedures are 002's embedded scripts.

