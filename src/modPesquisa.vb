''' <summary>
''' Everything declared in a Module is Shared, so each array below exists once for the whole
''' program. Code anywhere in LanvoVex can reach it without the module prefix. The fields are
''' Public and not ReadOnly, so writing to one element, or assigning a whole new array, changes what
''' every later caller reads until the program restarts.
''' </summary>
Module modPesquisa

#Region "Variaveis de Colunas"


    '-- Parametros Arrays Atributos/Codigos/Auxiliares/Grupos DDA e Etc
    '====================================================
    Public p6_arat(,) As String = {{"Código", "E"},
                                        {"Código Dist", "E"},
                                        {"Código ANEEL", "E"},
                                        {"N.º Empregados", "D"},
                                        {"N.º Terceirizados", "D"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' The caption table above and this field list are separate arrays, and nothing in the language
    ''' ties their lengths together. The backticks around "`id`" and "`cod_id`" are part of the
    ''' string, while "dist" and "descr" have none. As a result, "`cod_id`" = "cod_id" is False in a
    ''' plain string comparison.
    ''' </summary>
    Public p7_arat() As String = {"`id`",
                                      "`cod_id`",
                                      "dist",
                                      "fun_pr",
                                      "fun_te",
                                      "descr"}
    ''' <summary>
    ''' Holds the same six names in the same order as p7_arat. When one of the two lists changes,
    ''' the other has to change the same way at the same index.
    ''' </summary>
    Public p8_arat() As String = {"`id`",
                                     "`cod_id`",
                                     "dist",
                                     "fun_pr",
                                     "fun_te",
                                     "descr"}
    '----------------
    '-- Parametros Subestacao
    '----------------
    Public p6_sub(,) As String = {{"Código Ident.", "E"},
                                        {"Código ANEEL", "E"},
                                        {"Código Posse", "E"},
                                        {"Descrição", "E"},
                                        {"Nome da Subestação", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Six names, one per caption row of p6_sub. Row 2 "Código Posse" sits at the same index as
    ''' "pos", and row 3 "Descrição" at "ds_tpos". Only the first name is wrapped in backticks.
    ''' </summary>
    Public p7_sub() As String = {"`cod_id`",
                                      "dist",
                                      "pos",
                                      "ds_tpos",
                                      "nom",
                                      "descr"}
    ''' <summary>
    ''' Holds the same six names in the same order as p7_sub.
    ''' </summary>
    Public p8_sub() As String = {"`cod_id`",
                                     "dist",
                                     "pos",
                                     "ds_tpos",
                                     "nom",
                                     "descr"}
    '----------------
    '-- Parametros Posse
    '----------------
    Public p6_posse(,) As String = {{"Código Posse", "E"},
                                    {"Descrição", "E"}}

    ''' <summary>
    ''' Index 0 "`cod_id`" pairs with the caption "Código Posse", and index 1 "descr" pairs with
    ''' "Descrição". A column is found by its index in both arrays.
    ''' </summary>
    Public p7_posse() As String = {"`cod_id`",
                                    "descr"}
    ''' <summary>
    ''' Identical to p7_posse; keep the two lists in step.
    ''' </summary>
    Public p8_posse() As String = {"`cod_id`",
                                    "descr"}
    '----------------
    '-- Parametros Tensao
    '----------------
    Public p6_tensao(,) As String = {{"Código Tensão", "E"},
                                        {"Tensão (V)", "D"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' Worked lookup: p6_tensao(1, 0) is "Tensão (V)", p6_tensao(1, 1) is "D", and p7_tensao(1) is
    ''' "ten". The same index n reaches the caption, the flag and the field of one column.
    ''' p6_tensao.GetLength(0) is 3, matching the three names here.
    ''' </summary>
    Public p7_tensao() As String = {"`cod_id`",
                                      "ten",
                                      "descr"}
    ''' <summary>
    ''' Holds the same three names in the same order as p7_tensao.
    ''' </summary>
    Public p8_tensao() As String = {"`cod_id`",
                                     "ten",
                                     "descr"}
    '----------------
    '-- Parametros Situação Contabil
    '----------------
    Public p6_SitContab(,) As String = {{"Código Situação Contábil", "E"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' "`cod_id`" at index 0 pairs with "Código Situação Contábil", and "descr" at index 1 with
    ''' "Descrição". This is the common two-field lookup shape.
    ''' </summary>
    Public p7_SitContab() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Identical to p7_SitContab.
    ''' </summary>
    Public p8_SitContab() As String = {"`cod_id`",
                                     "descr"}
    '----------------
    '-- Parametros Barramento
    '----------------
    Public p6_bar(,) As String = {{"Código Ident.", "E"},
                                        {"Código Ident. Subestação", "E"},
                                        {"Nome Subestação", "E"},
                                        {"Código Distrib. ANEEL", "E"},
                                        {"Código Tensão Barramento", "E"},
                                        {"Tensão (V)", "D"},
                                        {"Descrição Tensão", "E"},
                                        {"Código Posse", "E"},
                                        {"Descrição Posse", "E"},
                                        {"Ponto Comum Elétrico", "E"},
                                        {"Código Ordem Imobilização", "E"},
                                        {"Código Tipo Instalação", "E"},
                                        {"Código Centro Modular", "E"},
                                        {"Código Unidade Cadastro", "E"},
                                        {"Código Atributo Tipo Bem", "E"},
                                        {"Código Atributo A2", "E"},
                                        {"Código Atributo A3", "E"},
                                        {"Código Atributo A4", "E"},
                                        {"Código Atributo A5", "E"},
                                        {"Código Atributo A6", "E"},
                                        {"Código Individualizador", "E"},
                                        {"Código Situação Contábil", "E"},
                                        {"Descrição Situação Contábil", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 24 names, one per caption row of p6_bar, and their order is the column order. Index 4
    ''' "ten_nom" sits under "Código Tensão Barramento" and index 5 "ten_tten" under "Tensão (V)".
    ''' Inserting a name without inserting its caption row shifts every later column onto the wrong
    ''' heading.
    ''' </summary>
    Public p7_bar() As String = {"`cod_id`",
                                      "sub",
                                      "ds_sub",
                                      "dist",
                                      "ten_nom",
                                      "ten_tten",
                                      "ds_tten",
                                      "pos",
                                      "ds_tpos",
                                      "pac",
                                      "odi",
                                      "ti",
                                      "cm",
                                      "tuc",
                                      "a1",
                                      "a2",
                                      "a3",
                                      "a4",
                                      "a5",
                                      "a6",
                                      "iduc",
                                      "sitcont",
                                      "ds_tsitcont",
                                      "descr"}
    ''' <summary>
    ''' Holds the same 24 names in the same order as p7_bar.
    ''' </summary>
    Public p8_bar() As String = {"`cod_id`",
                                     "sub",
                                     "ds_sub",
                                     "dist",
                                     "ten_nom",
                                     "ten_tten",
                                     "ds_tten",
                                     "pos",
                                     "ds_tpos",
                                     "pac",
                                     "odi",
                                     "ti",
                                     "cm",
                                     "tuc",
                                     "a1",
                                     "a2",
                                     "a3",
                                     "a4",
                                     "a5",
                                     "a6",
                                     "iduc",
                                     "sitcont",
                                     "ds_tsitcont",
                                     "descr"}
    '----------------
    '-- Parametros Bay
    '----------------
    Public p6_bay(,) As String = {{"Código Ident.", "E"},
                                        {"Código Distrib. ANEEL", "E"},
                                        {"Código Ident. Subgrupo", "E"},
                                        {"Descrição Subgrupo", "E"},
                                        {"Código Posse", "E"},
                                        {"Descrição Posse", "E"},
                                        {"Código Ident. Subestação", "E"},
                                        {"Nome Subestação", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Nine names for the nine caption rows of p6_bay. "sub_grp" at index 2 pairs with "Código
    ''' Ident. Subgrupo". "sub" and "ds_sub" come after the posse pair, at indexes 6 and 7.
    ''' </summary>
    Public p7_bay() As String = {"`cod_id`",
                                     "dist",
                                     "sub_grp",
                                     "ds_tsubgrp",
                                     "pos",
                                     "ds_tpos",
                                     "sub",
                                     "ds_sub",
                                     "descr"}
    ''' <summary>
    ''' Holds the same nine names in the same order as p7_bay.
    ''' </summary>
    Public p8_bay() As String = {"`cod_id`",
                                     "dist",
                                     "sub_grp",
                                     "ds_tsubgrp",
                                     "pos",
                                     "ds_tpos",
                                     "sub",
                                     "ds_sub",
                                     "descr"}
    '----------------
    '-- Parametros TipoPontoNot
    '----------------
    Public p6_TipoPontoNot(,) As String = {{"Código Tipo", "E"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' Two-field lookup: "`cod_id`" under "Código Tipo" and "descr" under "Descrição".
    ''' </summary>
    Public p7_TipoPontoNot() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Identical to p7_TipoPontoNot.
    ''' </summary>
    Public p8_TipoPontoNot() As String = {"`cod_id`",
                                     "descr"}
    '----------------
    '-- Parametros TipoEst
    '----------------
    Public p6_TipoEst(,) As String = {{"Código Tipo", "E"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' Two-field lookup. The captions "Código Tipo" and "Descrição" match those of the TipoPontoNot
    ''' and MatEst tables, so the arrays' names are what tell these tables apart.
    ''' </summary>
    Public p7_TipoEst() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Identical to p7_TipoEst.
    ''' </summary>
    Public p8_TipoEst() As String = {"`cod_id`",
                                     "descr"}
    '----------------
    '-- Parametros MatEst
    '----------------
    Public p6_MatEst(,) As String = {{"Código Tipo", "E"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' Two-field lookup, "`cod_id`" and "descr", paired by position with the two caption rows.
    ''' </summary>
    Public p7_MatEst() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Identical to p7_MatEst.
    ''' </summary>
    Public p8_MatEst() As String = {"`cod_id`",
                                     "descr"}
    '----------------
    '-- Parametros EsfEst
    '----------------
    Public p6_EsfEst(,) As String = {{"Código Esforço", "E"},
                                        {"Esforço", "E"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' Three entries for the three caption rows of p6_EsfEst. "`esf`" at index 1 sits under the
    ''' caption "Esforço", between the code and the description.
    ''' </summary>
    Public p7_EsfEst() As String = {"`cod_id`",
                                      "`esf`",
                                      "descr"}
    ''' <summary>
    ''' Three entries, one per caption row of p6_EsfEst, in the order code, esforço, description.
    ''' </summary>
    Public p8_EsfEst() As String = {"`cod_id`",
                                     "`esf`",
                                     "descr"}
    '----------------
    '-- Parametros AltEst
    '----------------
    Public p6_AltEst(,) As String = {{"Código Altura", "E"},
                                        {"Altura", "E"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' "`alt`" at index 1 sits under "Altura", between "`cod_id`" and "descr". This is the same
    ''' three-column layout as EsfEst.
    ''' </summary>
    Public p7_AltEst() As String = {"`cod_id`",
                                      "`alt`",
                                      "descr"}
    ''' <summary>
    ''' Three entries, one per caption row of p6_AltEst, in the order code, altura, description.
    ''' </summary>
    Public p8_AltEst() As String = {"`cod_id`",
                                     "`alt`",
                                     "descr"}
    '----------------
    '-- Parametros AreaLoc
    '----------------
    Public p6_AreaLoc(,) As String = {{"Código Àrea", "E"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' Two-field lookup: "`cod_id`" under "Código Àrea" and "descr" under "Descrição".
    ''' </summary>
    Public p7_AreaLoc() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Identical to p7_AreaLoc.
    ''' </summary>
    Public p8_AreaLoc() As String = {"`cod_id`",
                                     "descr"}
    '----------------
    '-- Parametros PontoNot
    '----------------
    Public p6_PontoNot(,) As String = {{"Código Ident.", "E"},
                                        {"Código Distrib. ANEEL", "E"},
                                        {"Código Tipo Ponto Notável", "E"},
                                        {"Descrição Tipo Ponto Notável", "E"},
                                        {"Código Posse", "E"},
                                        {"Descrição da posse", "E"},
                                        {"Código Tipo Estrutura", "E"},
                                        {"Descrição Tipo Estrutura", "E"},
                                        {"Código Material Estrutura", "E"},
                                        {"Descrição Material Estrutura", "E"},
                                        {"Código Esforço Estrutura", "E"},
                                        {"Esforço da estrutura", "E"},
                                        {"Descrição Esforço Estrutura", "E"},
                                        {"Código Altura Estrutura", "E"},
                                        {"Altura da estrutura", "E"},
                                        {"Descrição Altura Estrutura", "E"},
                                        {"Código Localização", "E"},
                                        {"Descrição Localização", "E"},
                                        {"Código Conjunto ANEEL", "E"},
                                        {"Nome Conjunto ANEEL", "E"},
                                        {"Sistema Interligado", "E"},
                                        {"Sistema Subterrâneo", "E"},
                                        {"Código Municipal Digital", "E"},
                                        {"Código Ordem Imobilização", "E"},
                                        {"Código Tipo Instalação", "E"},
                                        {"Código Centro Modular", "E"},
                                        {"Código Unidade Cadastro", "E"},
                                        {"Código Atributo Tipo Bem", "E"},
                                        {"Código Atributo A2", "E"},
                                        {"Código Atributo A3", "E"},
                                        {"Código Atributo A4", "E"},
                                        {"Código Atributo A5", "E"},
                                        {"Código Atributo A6", "E"},
                                        {"Código Situação Contábil", "E"},
                                        {"Descrição Situação Contábil", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Code columns and their description columns alternate: "estr" then "ds_testr", and "mat" then
    ''' "ds_testmat". The esforço and altura groups each take three entries (code, value,
    ''' description), for example "esf", "vr_esf", "ds_testesf".
    ''' </summary>
    Public p7_PontoNot() As String = {"`cod_id`",
                                      "dist",
                                      "tip_pn",
                                      "ds_tponnot",
                                      "pos",
                                      "ds_tpos",
                                      "estr",
                                      "ds_testr",
                                      "mat",
                                      "ds_testmat",
                                      "esf",
                                      "vr_esf",
                                      "ds_testesf",
                                      "alt",
                                      "vr_alt",
                                      "ds_testalt",
                                      "are_loc",
                                      "ds_tare",
                                      "conj",
                                      "ds_conj",
                                      "sist_inte_conj",
                                      "sist_subt_conj",
                                      "mun",
                                      "odi",
                                      "ti",
                                      "cm",
                                      "tuc",
                                      "a1",
                                      "a2",
                                      "a3",
                                      "a4",
                                      "a5",
                                      "a6",
                                      "sitcont",
                                      "ds_tsitcont",
                                      "descr"}
    ''' <summary>
    ''' Holds the same names in the same order as p7_PontoNot.
    ''' </summary>
    Public p8_PontoNot() As String = {"`cod_id`",
                                     "dist",
                                     "tip_pn",
                                     "ds_tponnot",
                                     "pos",
                                     "ds_tpos",
                                     "estr",
                                     "ds_testr",
                                     "mat",
                                     "ds_testmat",
                                     "esf",
                                     "vr_esf",
                                     "ds_testesf",
                                     "alt",
                                     "vr_alt",
                                     "ds_testalt",
                                     "are_loc",
                                     "ds_tare",
                                     "conj",
                                     "ds_conj",
                                     "sist_inte_conj",
                                     "sist_subt_conj",
                                     "mun",
                                     "odi",
                                     "ti",
                                     "cm",
                                     "tuc",
                                     "a1",
                                     "a2",
                                     "a3",
                                     "a4",
                                     "a5",
                                     "a6",
                                     "sitcont",
                                     "ds_tsitcont",
                                     "descr"}
    '----------------
    '-- Parametros TransDist
    '----------------
    Public p6_TransDist(,) As String = {{"Código Transf. de Distribuição", "E"},
                                        {"Ponto Acopl. Comum Elétrico 1", "E"},
                                        {"Ponto Acopl. Comum Elétrico 2", "E"},
                                        {"Ponto Acopl. Comum Elétrico 3", "E"},
                                        {"Quant. Fios Conexão Primária", "E"},
                                        {"Quant. Fases Conexão Primária", "E"},
                                        {"Quant. Fios Conexão Secundária", "E"},
                                        {"Quant. Fases Conexão Secundária", "E"},
                                        {"Quant. Fios Conexão Terciária", "E"},
                                        {"Quant. Fases Conexão Terciária", "E"},
                                        {"Descrição Situação Ativação", "E"},
                                        {"Descrição Tipo Unidade", "E"},
                                        {"Descrição Posse", "E"},
                                        {"Perda do Equipamento", "E"},
                                        {"Tensão Linha Secundário", "E"},
                                        {"Descrição Elo Fusível", "E"},
                                        {"Descrição da Corrente", "E"},
                                        {"Valor Ajuste Tensão Secun.", "E"},
                                        {"Descrição Área Localização", "E"},
                                        {"Descrição Configuração Circuito", "E"},
                                        {"Descrição Posto Transformação", "E"},
                                        {"Potência Nominal Aparente", "E"},
                                        {"Perda Ferro", "E"},
                                        {"Perda Total", "E"},
                                        {"Data Conexão", "E"},
                                        {"Código Transf. Subestação", "E"},
                                        {"Nome Subestação", "E"},
                                        {"Nome Conjunto", "E"},
                                        {"Municipal Digital", "E"},
                                        {"Unidade Composta Banco Equipamentos", "E"},
                                        {"Descrição Esquema Ligação", "E"},
                                        {"Unidade Monofásica c\ Retorno por Terra", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 33 names for the 33 caption rows of p6_TransDist, and every name here carries backticks.
    ''' Indexes 4 to 9 come in fios/fases pairs for the primary, secondary and tertiary connections,
    ''' marked by the suffixes _p, _s and _t.
    ''' </summary>
    Public p7_TransDist() As String = {"`cod_id`",
                                       "`pac_1`",
                                       "`pac_2`",
                                       "`pac_3`",
                                       "`quant_fios_tfascon_p`",
                                       "`fases_tfascon_p`",
                                       "`quant_fios_tfascon_s`",
                                       "`fases_tfascon_s`",
                                       "`quant_fios_tfascon_t`",
                                       "`fases_tfascon_t`",
                                       "`ds_tsitati`",
                                       "`ds_tuni`",
                                       "`ds_tpos`",
                                       "`atrb_per`",
                                       "`ten_lin_sec`",
                                       "`ds_tcapelfu`",
                                       "`ds_tcor`",
                                       "`tap`",
                                       "`ds_tare`",
                                       "`ds_tconfig`",
                                       "`ds_tpostotran`",
                                       "`pot_nom`",
                                       "`per_fer`",
                                       "`per_tot`",
                                       "`dat_con`",
                                       "`uni_tr_s`",
                                       "`ds_sub`",
                                       "`ds_conj`",
                                       "`mun`",
                                       "`banc`",
                                       "`ds_ttranf`",
                                       "`mrt`",
                                       "`descr`"}
    ''' <summary>
    ''' Holds the same 33 names in the same order as p7_TransDist.
    ''' </summary>
    Public p8_TransDist() As String = {"`cod_id`",
                                       "`pac_1`",
                                       "`pac_2`",
                                       "`pac_3`",
                                       "`quant_fios_tfascon_p`",
                                       "`fases_tfascon_p`",
                                       "`quant_fios_tfascon_s`",
                                       "`fases_tfascon_s`",
                                       "`quant_fios_tfascon_t`",
                                       "`fases_tfascon_t`",
                                       "`ds_tsitati`",
                                       "`ds_tuni`",
                                       "`ds_tpos`",
                                       "`atrb_per`",
                                       "`ten_lin_sec`",
                                       "`ds_tcapelfu`",
                                       "`ds_tcor`",
                                       "`tap`",
                                       "`ds_tare`",
                                       "`ds_tconfig`",
                                       "`ds_tpostotran`",
                                       "`pot_nom`",
                                       "`per_fer`",
                                       "`per_tot`",
                                       "`dat_con`",
                                       "`uni_tr_s`",
                                       "`ds_sub`",
                                       "`ds_conj`",
                                       "`mun`",
                                       "`banc`",
                                       "`ds_ttranf`",
                                       "`mrt`",
                                       "`descr`"}
    '----------------
    '-- Parametros MedTensao
    '----------------
    Public p6_MedTensao(,) As String = {{"Código Média Tensão", "E"},
                                        {"Nome Média Tensão", "E"},
                                        {"Código Barramento", "E"},
                                        {"Nome da Subestação", "E"},
                                        {"Ponto Acopl. Comum Elétr.", "E"},
                                        {"Descrição Tensão", "E"},
                                        {"Tensão Operação", "E"},
                                        {"Classificado como Atípico", "E"},
                                        {"Sofreu Reconfiguração Relevante", "E"},
                                        {"Código ANEEL", "E"},
                                        {"Código Transf. Subestação", "E"},
                                        {"Energia Medida 1º Período", "E"},
                                        {"Energia Medida 2º Período", "E"},
                                        {"Energia Medida 3º Período", "E"},
                                        {"Energia Medida 4º Período", "E"},
                                        {"Energia Medida 5º Período", "E"},
                                        {"Energia Medida 6º Período", "E"},
                                        {"Energia Medida 7º Período", "E"},
                                        {"Energia Medida 8º Período", "E"},
                                        {"Energia Medida 9º Período", "E"},
                                        {"Energia Medida 10º Período", "E"},
                                        {"Energia Medida 11º Período", "E"},
                                        {"Energia Medida 12º Período", "E"},
                                        {"Perda Técnica A3a no Período", "E"},
                                        {"Perda Técnica A4 no Período", "E"},
                                        {"Perda Técnica B no Período", "E"},
                                        {"Perda Técnica Medid. no Período", "E"},
                                        {"Perda Técnica A3a/A4 no Período", "E"},
                                        {"Perda Técnica A3a/B no Período", "E"},
                                        {"Perda Técnica A4/A3a no Período", "E"},
                                        {"Perda Técnica A4/B no Período", "E"},
                                        {"Perda Técnica B/A3a no Período", "E"},
                                        {"Perda Técnica B/A4 no Período", "E"},
                                        {"Perda não Técnica MT 1º Período", "E"},
                                        {"Perda não Técnica MT 2º Período", "E"},
                                        {"Perda não Técnica MT 3º Período", "E"},
                                        {"Perda não Técnica MT 4º Período", "E"},
                                        {"Perda não Técnica MT 5º Período", "E"},
                                        {"Perda não Técnica MT 6º Período", "E"},
                                        {"Perda não Técnica MT 7º Período", "E"},
                                        {"Perda não Técnica MT 8º Período", "E"},
                                        {"Perda não Técnica MT 9º Período", "E"},
                                        {"Perda não Técnica MT 10º Período", "E"},
                                        {"Perda não Técnica MT 11º Período", "E"},
                                        {"Perda não Técnica MT 12º Período", "E"},
                                        {"Perda não Técnica BT 1º Período", "E"},
                                        {"Perda não Técnica BT 2º Período", "E"},
                                        {"Perda não Técnica BT 3º Período", "E"},
                                        {"Perda não Técnica BT 4º Período", "E"},
                                        {"Perda não Técnica BT 5º Período", "E"},
                                        {"Perda não Técnica BT 6º Período", "E"},
                                        {"Perda não Técnica BT 7º Período", "E"},
                                        {"Perda não Técnica BT 8º Período", "E"},
                                        {"Perda não Técnica BT 9º Período", "E"},
                                        {"Perda não Técnica BT 10º Período", "E"},
                                        {"Perda não Técnica BT 11º Período", "E"},
                                        {"Perda não Técnica BT 12º Período", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 58 names: 11 identifying fields, then 12 "`enes_NN`", 10 "`perd_*`", 12 "`pntmt_NN`", 12
    ''' "`pntbt_NN`" and "`descr`". Months are numbered 01 to 12 with a leading zero. "`enes_01`" is
    ''' index 11, "`perd_a3a`" index 23, "`pntmt_01`" index 33, "`pntbt_01`" index 45 and "`descr`"
    ''' index 57. Index 9 "`dist`" sits under "Código ANEEL".
    ''' </summary>
    Public p7_MedTensao() As String = {"`cod_id`",
                                       "`nom`",
                                       "`barr`",
                                       "`ds_sub`",
                                       "`pac`",
                                       "`ds_tten`",
                                       "`ten_ope`",
                                       "`atip`",
                                       "`reconfig`",
                                       "`dist`",
                                       "`uni_tr_s`",
                                       "`enes_01`",
                                       "`enes_02`",
                                       "`enes_03`",
                                       "`enes_04`",
                                       "`enes_05`",
                                       "`enes_06`",
                                       "`enes_07`",
                                       "`enes_08`",
                                       "`enes_09`",
                                       "`enes_10`",
                                       "`enes_11`",
                                       "`enes_12`",
                                       "`perd_a3a`",
                                       "`perd_a4`",
                                       "`perd_b`",
                                       "`perd_med`",
                                       "`perd_a3a_a4`",
                                       "`perd_a3a_b`",
                                       "`perd_a4_a3a`",
                                       "`perd_a4_b`",
                                       "`perd_b_a3a`",
                                       "`perd_b_a4`",
                                       "`pntmt_01`",
                                       "`pntmt_02`",
                                       "`pntmt_03`",
                                       "`pntmt_04`",
                                       "`pntmt_05`",
                                       "`pntmt_06`",
                                       "`pntmt_07`",
                                       "`pntmt_08`",
                                       "`pntmt_09`",
                                       "`pntmt_10`",
                                       "`pntmt_11`",
                                       "`pntmt_12`",
                                       "`pntbt_01`",
                                       "`pntbt_02`",
                                       "`pntbt_03`",
                                       "`pntbt_04`",
                                       "`pntbt_05`",
                                       "`pntbt_06`",
                                       "`pntbt_07`",
                                       "`pntbt_08`",
                                       "`pntbt_09`",
                                       "`pntbt_10`",
                                       "`pntbt_11`",
                                       "`pntbt_12`",
                                       "`descr`"}
    ''' <summary>
    ''' Holds the same 58 names in the same order as p7_MedTensao.
    ''' </summary>
    Public p8_MedTensao() As String = {"`cod_id`",
                                       "`nom`",
                                       "`barr`",
                                       "`ds_sub`",
                                       "`pac`",
                                       "`ds_tten`",
                                       "`ten_ope`",
                                       "`atip`",
                                       "`reconfig`",
                                       "`dist`",
                                       "`uni_tr_s`",
                                       "`enes_01`",
                                       "`enes_02`",
                                       "`enes_03`",
                                       "`enes_04`",
                                       "`enes_05`",
                                       "`enes_06`",
                                       "`enes_07`",
                                       "`enes_08`",
                                       "`enes_09`",
                                       "`enes_10`",
                                       "`enes_11`",
                                       "`enes_12`",
                                       "`perd_a3a`",
                                       "`perd_a4`",
                                       "`perd_b`",
                                       "`perd_med`",
                                       "`perd_a3a_a4`",
                                       "`perd_a3a_b`",
                                       "`perd_a4_a3a`",
                                       "`perd_a4_b`",
                                       "`perd_b_a3a`",
                                       "`perd_b_a4`",
                                       "`pntmt_01`",
                                       "`pntmt_02`",
                                       "`pntmt_03`",
                                       "`pntmt_04`",
                                       "`pntmt_05`",
                                       "`pntmt_06`",
                                       "`pntmt_07`",
                                       "`pntmt_08`",
                                       "`pntmt_09`",
                                       "`pntmt_10`",
                                       "`pntmt_11`",
                                       "`pntmt_12`",
                                       "`pntbt_01`",
                                       "`pntbt_02`",
                                       "`pntbt_03`",
                                       "`pntbt_04`",
                                       "`pntbt_05`",
                                       "`pntbt_06`",
                                       "`pntbt_07`",
                                       "`pntbt_08`",
                                       "`pntbt_09`",
                                       "`pntbt_10`",
                                       "`pntbt_11`",
                                       "`pntbt_12`",
                                       "`descr`"}
    '----------------
    '-- Parametros FaseConexao
    '----------------
    Public p6_FaseConexao(,) As String = {{"Código Média Tensão", "E"},
                                        {"Quantidade de fios", "E"},
                                        {"Quantidade de fases", "E"},
                                        {"Descrição", "E"}}

    ''' <summary>
    ''' Four names for the four caption rows of p6_FaseConexao. "quant_fios" and "fases" pair with
    ''' "Quantidade de fios" and "Quantidade de fases" at indexes 1 and 2.
    ''' </summary>
    Public p7_FaseConexao() As String = {"`cod_id`",
                                        "quant_fios",
                                        "fases",
                                        "descr"}
    ''' <summary>
    ''' Identical to p7_FaseConexao.
    ''' </summary>
    Public p8_FaseConexao() As String = {"`cod_id`",
                                        "quant_fios",
                                        "fases",
                                        "descr"}

    '----------------
    '-- Parametros SegCondutor
    '----------------
    Public p6_SegCondutor(,) As String = {{"Código Segmento Condutor", "E"},
                                        {"Código Distr. ANEEL", "E"},
                                        {"Código Geometria Cabo", "E"},
                                        {"Descrição Geometria Cabo", "E"},
                                        {"Código Formação Cabo", "E"},
                                        {"Descrição Formação Cabo", "E"},
                                        {"Código Bitola Fase 1", "E"},
                                        {"Descrição Bitola Fase 1", "E"},
                                        {"Código Bitola Fase 2", "E"},
                                        {"Descrição Bitola Fase 2", "E"},
                                        {"Código Bitola Fase 3", "E"},
                                        {"Descrição Bitola Fase 3", "E"},
                                        {"Código Bitola Neutro", "E"},
                                        {"Descrição Bitola Neutro", "E"},
                                        {"Código Material Fase 1", "E"},
                                        {"Descrição Material Fase 1", "E"},
                                        {"Código Material Fase 2", "E"},
                                        {"Descrição Material Fase 2", "E"},
                                        {"Código Material Fase 3", "E"},
                                        {"Descrição Material Fase 3", "E"},
                                        {"Código Material Neutro", "E"},
                                        {"Descrição Material Neutro", "E"},
                                        {"Código Isolação Fase 1", "E"},
                                        {"Descrição Isolação Fase 1", "E"},
                                        {"Código Isolação Fase 2", "E"},
                                        {"Descrição Isolação Fase 2", "E"},
                                        {"Código Isolação Fase 3", "E"},
                                        {"Descrição Isolação Fase 3", "E"},
                                        {"Código Isolação Neutro", "E"},
                                        {"Descrição Isolação Neutro", "E"},
                                        {"Número Condutores por Fase", "E"},
                                        {"Resistência Sequ. Posit. (ohms/km)", "E"},
                                        {"Reatância Sequ. Posit. (ohms/km)", "E"},
                                        {"Fator Conversão", "E"},
                                        {"Corrente Nom. Condutor (A)", "E"},
                                        {"Corrente Máx. Condutor (A)", "E"},
                                        {"Fase-Centro Modular", "E"},
                                        {"Fase-Tipo Unid. Cadastro", "E"},
                                        {"Fase-Unidade Atrib. Tipo Bem", "E"},
                                        {"Fase-Unidade Atrib. A2", "E"},
                                        {"Fase-Unidade Atrib. A3", "E"},
                                        {"Fase-Unidade Atrib. A4", "E"},
                                        {"Fase-Unidade Atrib. A5", "E"},
                                        {"Fase-Unidade Atrib. A6", "E"},
                                        {"Neutro-Centro Modular", "E"},
                                        {"Neutro-Tipo Unid. Cadastro", "E"},
                                        {"Neutro-Unidade Atrib. A1", "E"},
                                        {"Neutro-Unidade Atrib. A2", "E"},
                                        {"Neutro-Unidade Atrib. A3", "E"},
                                        {"Neutro-Unidade Atrib. A4", "E"},
                                        {"Neutro-Unidade Atrib. A5", "E"},
                                        {"Neutro-Unidade Atrib. A6", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Names come in code/description pairs for phases 1, 2 and 3 and the neutral. The pairs run in
    ''' the order bitola, material, isolação, for example "`bit_fas_1`" then "`ds_tcabobit_1`".
    ''' After "`r1`", "`x1`", "`ftrcnv`", "`cnom`" and "`cmax`" come a "_fas" group and a "_neu"
    ''' group, each with cm, tuc and a1 to a6.
    ''' </summary>
    Public p7_SegCondutor() As String = {"`cod_id`",
                                        "`dist`",
                                        "`geom_cab`",
                                        "`ds_tcabogeom`",
                                        "`form_cab`",
                                        "`ds_tcabofor`",
                                        "`bit_fas_1`",
                                        "`ds_tcabobit_1`",
                                        "`bit_fas_2`",
"`ds_tcabobit_2`",
"`bit_fas_3`",
"`ds_tcabobit_3`",
"`bit_neu`",
"`ds_tcabobit_neu`",
"`mat_fas_1`",
"`ds_tcabomat_1`",
"`mat_fas_2`",
"`ds_tcabomat_2`",
"`mat_fas_3`",
"`ds_tcabomat_3`",
"`mat_neu`",
"`ds_tcabomat_neu`",
"`iso_fas_1`",
"`ds_tcaboiso_1`",
"`iso_fas_2`",
"`ds_tcaboiso_2`",
"`iso_fas_3`",
"`ds_tcaboiso_3`",
"`iso_neu`",
"`ds_tcaboiso_neu`",
"`cnd_fas`",
"`r1`",
"`x1`",
"`ftrcnv`",
"`cnom`",
"`cmax`",
"`cm_fas`",
"`tuc_fas`",
"`a1_fas`",
"`a2_fas`",
"`a3_fas`",
"`a4_fas`",
"`a5_fas`",
"`a6_fas`",
"`cm_neu`",
"`tuc_neu`",
"`a1_neu`",
"`a2_neu`",
"`a3_neu`",
"`a4_neu`",
"`a5_neu`",
"`a6_neu`",
"`descr`"}

    ''' <summary>
    ''' Holds the same names in the same order as p7_SegCondutor.
    ''' </summary>
    Public p8_SegCondutor() As String = {"`cod_id`",
"`dist`",
"`geom_cab`",
"`ds_tcabogeom`",
"`form_cab`",
"`ds_tcabofor`",
"`bit_fas_1`",
"`ds_tcabobit_1`",
"`bit_fas_2`",
"`ds_tcabobit_2`",
"`bit_fas_3`",
"`ds_tcabobit_3`",
"`bit_neu`",
"`ds_tcabobit_neu`",
"`mat_fas_1`",
"`ds_tcabomat_1`",
"`mat_fas_2`",
"`ds_tcabomat_2`",
"`mat_fas_3`",
"`ds_tcabomat_3`",
"`mat_neu`",
"`ds_tcabomat_neu`",
"`iso_fas_1`",
"`ds_tcaboiso_1`",
"`iso_fas_2`",
"`ds_tcaboiso_2`",
"`iso_fas_3`",
"`ds_tcaboiso_3`",
"`iso_neu`",
"`ds_tcaboiso_neu`",
"`cnd_fas`",
"`r1`",
"`x1`",
"`ftrcnv`",
"`cnom`",
"`cmax`",
"`cm_fas`",
"`tuc_fas`",
"`a1_fas`",
"`a2_fas`",
"`a3_fas`",
"`a4_fas`",
"`a5_fas`",
"`a6_fas`",
"`cm_neu`",
"`tuc_neu`",
"`a1_neu`",
"`a2_neu`",
"`a3_neu`",
"`a4_neu`",
"`a5_neu`",
"`a6_neu`",
"`descr`"}

    '----------------
    '-- Parametros Ramalligacao
    '----------------
    Public p6_Ramalligacao(,) As String = {{"Código Ident. Ramal Ligação", "E"},
                                        {"Código Ident. Ponto Notável Conec. 1", "E"},
                                        {"Código Ident. Ponto Notável Conec. 2", "E"},
                                        {"Código Distr. ANEEL", "E"},
                                        {"Ponto Acopl. Comum Elétrico 1", "E"},
                                        {"Ponto Acopl. Comum Elétrico 2", "E"},
                                        {"Código Transf. Distribuição", "E"},
                                        {"Código Média Tensão", "E"},
                                        {"Nome Média Tensão", "E"},
                                        {"Código Fases Conexão", "E"},
                                        {"Quant. Fios Conexão", "E"},
                                        {"Quant. Fases Conexão", "E"},
                                        {"Código Transf. Subestação", "E"},
                                        {"Código Ident. Subestação", "E"},
                                        {"Nome da subestação", "E"},
                                        {"Código Conjunto", "E"},
                                        {"Nome Conjunto", "E"},
                                        {"Pert. Sistema Interligado", "E"},
                                        {"Pert. Sistema Subterrâneo", "E"},
                                        {"Código de Localização", "E"},
                                        {"Descrição de Localização", "E"},
                                        {"Código Segmento Condutor", "E"},
                                        {"Código Posse", "E"},
                                        {"Descrição Posse", "E"},
                                        {"Código Fase - Ordem Imob.", "E"},
                                        {"Código Fase - Tipo Instalação", "E"},
                                        {"Código Sit. Contábil - Fases", "E"},
                                        {"Descrição Sit. Contábil - Fases", "E"},
                                        {"Código Neutro - Ordem Imob.", "E"},
                                        {"Código Neutro - Tipo Instalação", "E"},
                                        {"Código Sit. Contábil - Neutro", "E"},
                                        {"Descrição Sit. Contábil - Neutro", "E"},
                                        {"Comprim. Ramal (m)", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Here the connection fields are the unsuffixed "fas_con", "quant_fios_tfascon" and
    ''' "fases_tfascon". Transformer tables use the _p, _s and _t variants instead. Accounting
    ''' fields come as a "_fas" group and a "_neu" group of odi, ti, sitcont and ds_tsitcont.
    ''' </summary>
    Public p7_Ramalligacao() As String = {"`cod_id`",
                                        "pn_con_1",
                                        "pn_con_2",
                                        "dist",
                                        "pac_1",
                                        "pac_2",
                                        "uni_tr_d",
                                        "ctmt",
                                        "ds_ctmt",
                                        "fas_con",
                                        "quant_fios_tfascon",
                                        "fases_tfascon",
                                        "uni_tr_s",
                                        "sub",
                                        "ds_sub",
                                        "conj",
                                        "ds_conj",
                                        "sist_inte_conj",
                                        "sist_subt_conj",
                                        "are_loc",
                                        "ds_tare",
                                        "tip_cnd",
                                        "pos",
                                        "ds_tpos",
                                        "odi_fas",
                                        "ti_fas",
                                        "sitcont_fas",
                                        "ds_tsitcont_fas",
                                        "odi_neu",
                                        "ti_neu",
                                        "sitcont_neu",
                                        "ds_tsitcont_neu",
                                        "comp",
                                        "descr"}
    ''' <summary>
    ''' Holds the same names in the same order as p7_Ramalligacao.
    ''' </summary>
    Public p8_Ramalligacao() As String = {"`cod_id`",
                                        "pn_con_1",
                                        "pn_con_2",
                                        "dist",
                                        "pac_1",
                                        "pac_2",
                                        "uni_tr_d",
                                        "ctmt",
                                        "ds_ctmt",
                                        "fas_con",
                                        "quant_fios_tfascon",
                                        "fases_tfascon",
                                        "uni_tr_s",
                                        "sub",
                                        "ds_sub",
                                        "conj",
                                        "ds_conj",
                                        "sist_inte_conj",
                                        "sist_subt_conj",
                                        "are_loc",
                                        "ds_tare",
                                        "tip_cnd",
                                        "pos",
                                        "ds_tpos",
                                        "odi_fas",
                                        "ti_fas",
                                        "sitcont_fas",
                                        "ds_tsitcont_fas",
                                        "odi_neu",
                                        "ti_neu",
                                        "sitcont_neu",
                                        "ds_tsitcont_neu",
                                        "comp",
                                        "descr"}
    '----------------
    '-- Parametros IndicaGerencial
    '----------------
    Public p6_IndicaGerencial(,) As String = {{"Código Indic. Gerencial", "E"},
                                        {"Código Distr. ANEEL", "E"},
                                        {"Código Municipal Digital", "E"},
                                        {"Mês Referência", "E"},
                                        {"Ano Referência", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Six names for the six caption rows of p6_IndicaGerencial. "mes" and "ano" at indexes 3 and 4
    ''' pair with "Mês Referência" and "Ano Referência".
    ''' </summary>
    Public p7_IndicaGerencial() As String = {"`cod_id`",
                                        "dist",
                                        "mun",
                                        "mes",
                                        "ano",
                                        "descr"}
    ''' <summary>
    ''' Identical to p7_IndicaGerencial.
    ''' </summary>
    Public p8_IndicaGerencial() As String = {"`cod_id`",
                                        "dist",
                                        "mun",
                                        "mes",
                                        "ano",
                                        "descr"}
    '----------------
    '-- Parametros PerdaNaoTecnica
    '----------------
    Public p6_PerNTec(,) As String = {{"Código Identif.", "E"},
                                        {"Código Distr. ANEEL", "E"},
                                        {"Código Subgrupo", "E"},
                                        {"Descrição Subgrupo", "E"},
                                        {"MWh 1º Período", "D"},
                                        {"MWh 2º Período", "D"},
                                        {"MWh 3º Período", "D"},
                                        {"MWh 4º Período", "D"},
                                        {"MWh 5º Período", "D"},
                                        {"MWh 6º Período", "D"},
                                        {"MWh 7º Período", "D"},
                                        {"MWh 8º Período", "D"},
                                        {"MWh 9º Período", "D"},
                                        {"MWh 10º Período", "D"},
                                        {"MWh 11º Período", "D"},
                                        {"MWh 12º Período", "D"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Seventeen entries: four identifying fields, then the twelve monthly "`ene_NN`" values at
    ''' indexes 4 to 15, then the description. The matching caption rows flag the MWh columns "D"
    ''' and all others "E".
    ''' </summary>
    Public p7_PerNTec() As String = {"`cod_id`",
                           "`dist`",
                           "`sub_grp`",
                           "`ds_tsubgrp`",
                           "`ene_01`",
                           "`ene_02`",
                           "`ene_03`",
                           "`ene_04`",
                           "`ene_05`",
                           "`ene_06`",
                           "`ene_07`",
                           "`ene_08`",
                           "`ene_09`",
                           "`ene_10`",
                           "`ene_11`",
                           "`ene_12`",
                           "`descr` "}

    ''' <summary>
    ''' Holds the same seventeen entries in the same order as p7_PerNTec.
    ''' </summary>
    Public p8_PerNTec() As String = {"`cod_id`",
                           "`dist`",
                           "`sub_grp`",
                           "`ds_tsubgrp`",
                           "`ene_01`",
                           "`ene_02`",
                           "`ene_03`",
                           "`ene_04`",
                           "`ene_05`",
                           "`ene_06`",
                           "`ene_07`",
                           "`ene_08`",
                           "`ene_09`",
                           "`ene_10`",
                           "`ene_11`",
                           "`ene_12`",
                           "`descr` "}
    '----------------
    '-- Parametros CatPerTec
    '----------------
    Public p6_CatPerTec(,) As String = {{"Código Categoria", "E"},
                                         {"Descrição Categoria", "E"}}

    ''' <summary>
    ''' Two-field lookup: "`cod_id`" under "Código Categoria" and "descr" under "Descrição
    ''' Categoria".
    ''' </summary>
    Public p7_CatPerTec() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Identical to p7_CatPerTec.
    ''' </summary>
    Public p8_CatPerTec() As String = {"`cod_id`",
                                      "descr"}
    '----------------
    '-- Parametros PerdaTecnica
    '----------------
    Public p6_PerTec(,) As String = {{"Código Identif.", "E"},
                                        {"Código Distr. ANEEL", "E"},
                                        {"Código Categoria", "E"},
                                        {"Descrição Categoria", "E"},
                                        {"MWh 1º Período", "D"},
                                        {"MWh 2º Período", "D"},
                                        {"MWh 3º Período", "D"},
                                        {"MWh 4º Período", "D"},
                                        {"MWh 5º Período", "D"},
                                        {"MWh 6º Período", "D"},
                                        {"MWh 7º Período", "D"},
                                        {"MWh 8º Período", "D"},
                                        {"MWh 9º Período", "D"},
                                        {"MWh 10º Período", "D"},
                                        {"MWh 11º Período", "D"},
                                        {"MWh 12º Período", "D"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Same layout as p7_PerNTec, except that indexes 2 and 3 hold "categ" and "ds_tcatpt" where
    ''' PerNTec has the subgroup pair. The twelve "`ene_NN`" values again occupy indexes 4 to 15.
    ''' </summary>
    Public p7_PerTec() As String = {"`cod_id`",
                           "dist",
                           "categ",
                           "ds_tcatpt",
                           "`ene_01`",
                           "`ene_02`",
                           "`ene_03`",
                           "`ene_04`",
                           "`ene_05`",
                           "`ene_06`",
                           "`ene_07`",
                           "`ene_08`",
                           "`ene_09`",
                           "`ene_10`",
                           "`ene_11`",
                           "`ene_12`",
                           "`descr` "}

    ''' <summary>
    ''' Holds the same seventeen entries in the same order as p7_PerTec.
    ''' </summary>
    Public p8_PerTec() As String = {"`cod_id`",
                           "dist",
                           "categ",
                           "ds_tcatpt",
                           "`ene_01`",
                           "`ene_02`",
                           "`ene_03`",
                           "`ene_04`",
                           "`ene_05`",
                           "`ene_06`",
                           "`ene_07`",
                           "`ene_08`",
                           "`ene_09`",
                           "`ene_10`",
                           "`ene_11`",
                           "`ene_12`",
                           "`descr` "}
    '----------------
    '-- Parametros ClaSubcla
    '----------------
    Public p6_ClaSubcla(,) As String = {{"Código Classe e Subclasse", "E"},
                                         {"Descrição Classe e Subclasse", "E"}}

    ''' <summary>
    ''' Two-field lookup; both caption rows of p6_ClaSubcla carry flag "E".
    ''' </summary>
    Public p7_ClaSubcla() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Identical to p7_ClaSubcla.
    ''' </summary>
    Public p8_ClaSubcla() As String = {"`cod_id`",
                                      "descr"}
    '----------------
    '-- Parametros GrupTensao
    '----------------
    Public p6_GrupTensao(,) As String = {{"Código Grupo Tensão", "E"},
                                         {"Descrição Grupo Tensão", "E"}}

    ''' <summary>
    ''' Two-field lookup: "`cod_id`" at index 0 and "descr" at index 1.
    ''' </summary>
    Public p7_GrupTensao() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Identical to p7_GrupTensao.
    ''' </summary>
    Public p8_GrupTensao() As String = {"`cod_id`",
                                      "descr"}
    '----------------
    '-- Parametros  GrupTari
    '----------------
    Public p6_GrupTari(,) As String = {{"Código Grupo Tarifário", "E"},
                                         {"Descrição Grupo Tarifário", "E"}}

    ''' <summary>
    ''' Two-field lookup, paired by position with "Código Grupo Tarifário" and "Descrição Grupo
    ''' Tarifário".
    ''' </summary>
    Public p7_GrupTari() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Identical to p7_GrupTari.
    ''' </summary>
    Public p8_GrupTari() As String = {"`cod_id`",
                                      "descr"}

    '----------------
    '-- Parametros SitAtiv
    '----------------
    Public p6_SitAtiv(,) As String = {{"Código Grupo Tarifário", "E"},
                                         {"Descrição Grupo Tarifário", "E"}}

    ''' <summary>
    ''' Two-field lookup with the same shape as the other code/description tables: "`cod_id`" then
    ''' "descr".
    ''' </summary>
    Public p7_SitAtiv() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Holds the same two names in the same order as p7_SitAtiv.
    ''' </summary>
    Public p8_SitAtiv() As String = {"`cod_id`",
                                     "descr"}

    '----------------
    '-- Parametros PontIlumPub
    '----------------
    Public p6_PontIlumPub(,) As String = {{"Código Identif.", "E"},
                                        {"Código Distr. ANEEL", "E"},
                                        {"Código Municipal Digital", "E"},
                                        {"Nome do Conjunto", "E"},
                                        {"Nome da Subestação", "E"},
                                        {"Nome Média Tensão", "E"},
                                        {"Descrição Classe e Subclasse", "E"},
                                        {"Descrição Quant. Fios", "E"},
                                        {"Descrição Quant. Fases", "E"},
                                        {"Descrição Grupo Tensão", "E"},
                                        {"Descrição da Tensão", "E"},
                                        {"Descrição Grupo Tarifário", "E"},
                                        {"Descrição Situação Ativação", "E"},
                                        {"Descrição da Área de Localização", "E"},
                                        {"Carga Instalada (kW)", "E"},
                                        {"MWh 1º Período", "D"},
                                        {"MWh 2º Período", "D"},
                                        {"MWh 3º Período", "D"},
                                        {"MWh 4º Período", "D"},
                                        {"MWh 5º Período", "D"},
                                        {"MWh 6º Período", "D"},
                                        {"MWh 7º Período", "D"},
                                        {"MWh 8º Período", "D"},
                                        {"MWh 9º Período", "D"},
                                        {"MWh 10º Período", "D"},
                                        {"MWh 11º Período", "D"},
                                        {"MWh 12º Período", "D"},
                                        {"DIC Período (horas)", "D"},
                                        {"FIC Período", "D"},
                                        {"Consumidor livre ou Parcial Livre", "D"},
                                        {"Consumidor não Associada Baixa Tensão", "D"},
                                        {"Data de Conexão", "D"},
                                        {"Descrição Livre", "D"}}

    ''' <summary>
    ''' The register fields come first, then the twelve monthly "`ene_NN`" values in a row, then
    ''' "dic", "fic", "liv", "semred", "dat_con" and "descr". Only the "`ene_NN`" names carry
    ''' backticks.
    ''' </summary>
    Public p7_PontIlumPub() As String = {"`cod_id`",
                        "dist",
                        "mun",
                        "ds_conj",
                        "ds_sub",
                        "ds_ctmt",
                        "ds_tclasubcla",
                        "quant_fios_tfascon",
                        "fases_tfascon",
                        "ds_tgruten",
                        "ds_tten",
                        "ds_tgrutar",
                        "ds_tsitati",
                        "ds_tare",
                        "car_inst",
                        "`ene_01`",
                        "`ene_02`",
                        "`ene_03`",
                        "`ene_04`",
                        "`ene_05`",
                        "`ene_06`",
                        "`ene_07`",
                        "`ene_08`",
                        "`ene_09`",
                        "`ene_10`",
                        "`ene_11`",
                        "`ene_12`",
                        "dic",
                        "fic",
                        "liv",
                        "semred",
                        "dat_con",
                        "descr"}

    ''' <summary>
    ''' Holds the same entries in the same order as p7_PontIlumPub.
    ''' </summary>
    Public p8_PontIlumPub() As String = {"`cod_id`",
                        "dist",
                        "mun",
                        "ds_conj",
                        "ds_sub",
                        "ds_ctmt",
                        "ds_tclasubcla",
                        "quant_fios_tfascon",
                        "fases_tfascon",
                        "ds_tgruten",
                        "ds_tten",
                        "ds_tgrutar",
                        "ds_tsitati",
                        "ds_tare",
                        "car_inst",
                        "`ene_01`",
                        "`ene_02`",
                        "`ene_03`",
                        "`ene_04`",
                        "`ene_05`",
                        "`ene_06`",
                        "`ene_07`",
                        "`ene_08`",
                        "`ene_09`",
                        "`ene_10`",
                        "`ene_11`",
                        "`ene_12`",
                        "dic",
                        "fic",
                        "liv",
                        "semred",
                        "dat_con",
                        "descr"}
    '----------------
    '-- Parametros ClassTen
    '----------------
    Public p6_ClasTen(,) As String = {{"Código Classe Tensão", "E"},
                                         {"Classe Tensão (V)", "E"},
                                         {"Descrição Classe Tensão", "E"}}

    ''' <summary>
    ''' Three names, all backticked, unlike most two-field lookups where "descr" is bare. "`ten`" at
    ''' index 1 sits under "Classe Tensão (V)".
    ''' </summary>
    Public p7_ClasTen() As String = {"`cod_id`",
                                    "`ten`",
                                    "`descr`"}
    ''' <summary>
    ''' Identical to p7_ClasTen.
    ''' </summary>
    Public p8_ClasTen() As String = {"`cod_id`",
                                    "`ten`",
                                    "`descr`"}
    '----------------
    '-- Parametros PotNom
    '----------------
    Public p6_PotNom(,) As String = {{"Código Potência Nominal (kVA)", "E"},
                                         {"Potência Aparente (kVA)", "E"},
                                         {"Descrição Potência Aparente", "E"}}

    ''' <summary>
    ''' "`pot`" at index 1 sits under "Potência Aparente (kVA)", which gives the three-column code,
    ''' value, description layout.
    ''' </summary>
    Public p7_PotNom() As String = {"`cod_id`",
                                    "`pot`",
                                    "`descr`"}
    ''' <summary>
    ''' Identical to p7_PotNom.
    ''' </summary>
    Public p8_PotNom() As String = {"`cod_id`",
                                    "`pot`",
                                    "`descr`"}
    '----------------
    '-- Parametros EsqLig
    '----------------
    Public p6_EsqLig(,) As String = {{"Código Esquema de Ligação", "E"},
                                         {"Descrição Esquema de Ligação", "E"}}

    ''' <summary>
    ''' Two-field lookup, both names backticked.
    ''' </summary>
    Public p7_EsqLig() As String = {"`cod_id`",
                                    "`descr`"}
    ''' <summary>
    ''' Identical to p7_EsqLig.
    ''' </summary>
    Public p8_EsqLig() As String = {"`cod_id`",
                                    "`descr`"}
    '----------------
    '-- Parametros EsquipTransfDistr
    '----------------
    Public p6_EsquipTransfDistr(,) As String = {{"Código Equip. Transf. Distr.", "E"},
                                        {"Código ANEEL", "E"},
                                        {"Ponto Acopl. Comum Elétr. 1", "E"},
                                        {"Ponto Acopl. Comum Elétr. 2", "E"},
                                        {"Ponto Acopl. Comum Elétr. 3", "E"},
                                        {"Código Classe Tensão", "E"},
                                        {"Classe de tensão (V)", "E"},
                                        {"Descrição Classe Tensão", "E"},
                                        {"Código Potência Nominal", "E"},
                                        {"Potência Aparente (kVA)", "E"},
                                        {"Descrição Potência Aparente", "E"},
                                        {"Código Esquema Ligação", "E"},
                                        {"Descrição Esquema Ligação", "E"},
                                        {"Código Fases Conexão", "E"},
                                        {"Quant. Fios Conexão", "E"},
                                        {"Quant. Fases Conexão", "E"},
                                        {"Código Tensão Nominal Prim.", "E"},
                                        {"Tensão (V) Prim.", "E"},
                                        {"Descrição Tensão Prim.", "E"},
                                        {"Código Tensão Nominal Secun.", "E"},
                                        {"Tensão (V) Secun.", "E"},
                                        {"Descrição Tensão Secun.", "E"},
                                        {"Código Tensão Nominal Terc.", "E"},
                                        {"Tensão (V) Terc.", "E"},
                                        {"Descrição Tensão Terc.", "E"},
                                        {"Código Lig. Fase Prim.", "E"},
                                        {"Quant. Fios Lig. Prim.", "E"},
                                        {"Quant. Fases Lig. Prim.", "E"},
                                        {"Código Lig. Fase Secun.", "E"},
                                        {"Quant. Fios Lig. Secun.", "E"},
                                        {"Quant. Fases Lig. Secun.", "E"},
                                        {"Código Lig. Fase Terc.", "E"},
                                        {"Quant. Fios Lig. Terc.", "E"},
                                        {"Quant. Fases Lig. Terc.", "E"},
                                        {"Ordem Imobilização", "E"},
                                        {"Tipo Instalação", "E"},
                                        {"Centro Modular", "E"},
                                        {"Unidade Cadastro", "E"},
                                        {"Atributo Tipo Bem", "E"},
                                        {"Atributo A2", "E"},
                                        {"Atributo A3", "E"},
                                        {"Atributo A4", "E"},
                                        {"Atributo A5", "E"},
                                        {"Atributo A6", "E"},
                                        {"Individualizador", "E"},
                                        {"Código Situação Contábil", "E"},
                                        {"Descrição Situação Contábil", "E"},
                                        {"Data Imobilização", "E"},
                                        {"Perc. Perda Ferro (%)", "E"},
                                        {"Perc. Perda Total (%)", "E"},
                                        {"Perc. Resistência (%)", "E"},
                                        {"Perc. Reatância Prim. para Secun. (%)", "E"},
                                        {"Perc. Reatância Prim. para Terc. (%)", "E"},
                                        {"Perc. Reatância Secun. para Terc. (%)", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 55 names, one per caption row. Each coded lookup contributes a code, a value and a
    ''' description in a row, such as "clas_ten", "ten_tclaten", "ds_tclaten". The windings repeat
    ''' with the suffixes _pri/_sec/_ter and _p/_s/_t. "`r`" is index 50, "`xhl`", "`xht`" and
    ''' "`xlt`" are 51 to 53, and "`descr`" is 54.
    ''' </summary>
    Public p7_EsquipTransfDistr() As String = {"`cod_id`",
                                "`dist`",
                                "`pac_1`",
                                "`pac_2`",
                                "`pac_3`",
                                "`clas_ten`",
                                "`ten_tclaten`",
                                "`ds_tclaten`",
                                "`pot_nom`",
                                "`pot_tpotaprt`",
                                "`ds_tpotaprt`",
                                "`lig`",
                                "`ds_tlig`",
                                "`fas_con`",
                                "`quant_fios_tfascon`",
                                "`fases_tfascon`",
                                "`ten_pri`",
                                "`ten_tten_pri`",
                                "`ds_tten_pri`",
                                "`ten_sec`",
                                "`ten_tten_sec`",
                                "`ds_tten_sec`",
                                "`ten_ter`",
                                "`ten_tten_ter`",
                                "`ds_tten_ter`",
                                "`lig_fas_p`",
                                "`quant_fios_tfascon_p`",
                                "`fases_tfascon_p`",
                                "`lig_fas_s`",
                                "`quant_fios_tfascon_s`",
                                "`fases_tfascon_s`",
                                "`lig_fas_t`",
                                "`quant_fios_tfascon_t`",
                                "`fases_tfascon_t`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`per_fer`",
                                "`per_tot`",
                                "`r`",
                                "`xhl`",
                                "`xht`",
                                "`xlt`",
                                "`descr`"}

    ''' <summary>
    ''' Holds the same 55 names in the same order as p7_EsquipTransfDistr.
    ''' </summary>
    Public p8_EsquipTransfDistr() As String = {"`cod_id`",
                                "`dist`",
                                "`pac_1`",
                                "`pac_2`",
                                "`pac_3`",
                                "`clas_ten`",
                                "`ten_tclaten`",
                                "`ds_tclaten`",
                                "`pot_nom`",
                                "`pot_tpotaprt`",
                                "`ds_tpotaprt`",
                                "`lig`",
                                "`ds_tlig`",
                                "`fas_con`",
                                "`quant_fios_tfascon`",
                                "`fases_tfascon`",
                                "`ten_pri`",
                                "`ten_tten_pri`",
                                "`ds_tten_pri`",
                                "`ten_sec`",
                                "`ten_tten_sec`",
                                "`ds_tten_sec`",
                                "`ten_ter`",
                                "`ten_tten_ter`",
                                "`ds_tten_ter`",
                                "`lig_fas_p`",
                                "`quant_fios_tfascon_p`",
                                "`fases_tfascon_p`",
                                "`lig_fas_s`",
                                "`quant_fios_tfascon_s`",
                                "`fases_tfascon_s`",
                                "`lig_fas_t`",
                                "`quant_fios_tfascon_t`",
                                "`fases_tfascon_t`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`per_fer`",
                                "`per_tot`",
                                "`r`",
                                "`xhl`",
                                "`xht`",
                                "`xlt`",
                                "`descr`"}
    '----------------
    '-- Parametros EsquipTransfSubest
    '----------------
    Public p6_EsquipTransfSubest(,) As String = {{"Código Equip. Transf. Distr.", "E"},
                                        {"Código ANEEL", "E"},
                                        {"Ponto Acopl. Comum Elétr. 1", "E"},
                                        {"Ponto Acopl. Comum Elétr. 2", "E"},
                                        {"Ponto Acopl. Comum Elétr. 3", "E"},
                                        {"Código Classe Tensão", "E"},
                                        {"Classe de tensão (V)", "E"},
                                        {"Descrição Classe Tensão", "E"},
                                        {"Código Potência Nominal", "E"},
                                        {"Potência Aparente (kVA)", "E"},
                                        {"Descrição Potência Aparente", "E"},
                                        {"Código Esquema Ligação", "E"},
                                        {"Descrição Esquema Ligação", "E"},
                                        {"Código Posse", "E"},
                                        {"Descrição Posse", "E"},
                                        {"Fluxo Inverso", "E"},
                                        {"Código Fases Conexão", "E"},
                                        {"Quant. Fios Conexão", "E"},
                                        {"Quant. Fases Conexão", "E"},
                                        {"Código Tensão Nominal Prim.", "E"},
                                        {"Tensão (V) Prim.", "E"},
                                        {"Descrição Tensão Prim.", "E"},
                                        {"Código Tensão Nominal Secun.", "E"},
                                        {"Tensão (V) Secun.", "E"},
                                        {"Descrição Tensão Secun.", "E"},
                                        {"Código Tensão Nominal Terc.", "E"},
                                        {"Tensão (V) Terc.", "E"},
                                        {"Descrição Tensão Terc.", "E"},
                                        {"Ordem Imobilização", "E"},
                                        {"Tipo Instalação", "E"},
                                        {"Centro Modular", "E"},
                                        {"Unidade Cadastro", "E"},
                                        {"Atributo Tipo Bem", "E"},
                                        {"Atributo A2", "E"},
                                        {"Atributo A3", "E"},
                                        {"Atributo A4", "E"},
                                        {"Atributo A5", "E"},
                                        {"Atributo A6", "E"},
                                        {"Individualizador", "E"},
                                        {"Código Situação Contábil", "E"},
                                        {"Descrição Situação Contábil", "E"},
                                        {"Data Imobilização", "E"},
                                        {"Perc. Perda Ferro (%)", "E"},
                                        {"Perc. Perda Total (%)", "E"},
                                        {"Potência Ventilação Forç. 01", "E"},
                                        {"Potência Ventilação Forç. 02", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 47 names. Compared with p7_EsquipTransfDistr, this list adds "`pos`", "`ds_tpos`" and
    ''' "`flx_inv`" after the esquema pair, and "`pot_f01`" and "`pot_f02`" before "`descr`". It has
    ''' no lig_fas groups and no r/xhl/xht/xlt, so indexes from 13 onward do not line up between the
    ''' two tables.
    ''' </summary>
    Public p7_EsquipTransfSubest() As String = {"`cod_id`",
                                "`dist`",
                                "`pac_1`",
                                "`pac_2`",
                                "`pac_3`",
                                "`clas_ten`",
                                "`ten_tclaten`",
                                "`ds_tclaten`",
                                "`pot_nom`",
                                "`pot_tpotaprt`",
                                "`ds_tpotaprt`",
                                "`lig`",
                                "`ds_tlig`",
                                "`pos`",
                                "`ds_tpos`",
                                "`flx_inv`",
                                "`fas_con`",
                                "`quant_fios_tfascon`",
                                "`fases_tfascon`",
                                "`ten_pri`",
                                "`ten_tten_pri`",
                                "`ds_tten_pri`",
                                "`ten_sec`",
                                "`ten_tten_sec`",
                                "`ds_tten_sec`",
                                "`ten_ter`",
                                "`ten_tten_ter`",
                                "`ds_tten_ter`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`per_fer`",
                                "`per_tot`",
                                "`pot_f01`",
                                "`pot_f02`",
                                "`descr`"}

    ''' <summary>
    ''' Holds the same 47 names in the same order as p7_EsquipTransfSubest.
    ''' </summary>
    Public p8_EsquipTransfSubest() As String = {"`cod_id`",
                                "`dist`",
                                "`pac_1`",
                                "`pac_2`",
                                "`pac_3`",
                                "`clas_ten`",
                                "`ten_tclaten`",
                                "`ds_tclaten`",
                                "`pot_nom`",
                                "`pot_tpotaprt`",
                                "`ds_tpotaprt`",
                                "`lig`",
                                "`ds_tlig`",
                                "`pos`",
                                "`ds_tpos`",
                                "`flx_inv`",
                                "`fas_con`",
                                "`quant_fios_tfascon`",
                                "`fases_tfascon`",
                                "`ten_pri`",
                                "`ten_tten_pri`",
                                "`ds_tten_pri`",
                                "`ten_sec`",
                                "`ten_tten_sec`",
                                "`ds_tten_sec`",
                                "`ten_ter`",
                                "`ten_tten_ter`",
                                "`ds_tten_ter`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`per_fer`",
                                "`per_tot`",
                                "`pot_f01`",
                                "`pot_f02`",
                                "`descr`"}

    '----------------
    '-- Parametros TipoUnid
    '----------------
    Public p6_TipoUnid(,) As String = {{"Código Tipo da Unidade", "E"},
                                        {"Tipo da Unidade", "E"},
                                        {"Descrição Tipo da Unidade", "E"}}

    ''' <summary>
    ''' "`unidade`" at index 1 is the value column between the code and the description.
    ''' </summary>
    Public p7_TipoUnid() As String = {"`cod_id`",
                                      "`unidade`",
                                      "`descr`"}
    ''' <summary>
    ''' Identical to p7_TipoUnid.
    ''' </summary>
    Public p8_TipoUnid() As String = {"`cod_id`",
                                     "`unidade`",
                                     "`descr`"}
    '----------------
    '-- Parametros EsquipTransfMedida
    '----------------
    Public p6_EsquipTransfMedida(,) As String = {{"Código Equip. Transf. Medida", "E"},
                                        {"Código ANEEL", "E"},
                                        {"Ponto Acopl. Comum Elétr.", "E"},
                                        {"Código Subestação", "E"},
                                        {"Nome Subestação", "E"},
                                        {"Código Tipo Unidade", "E"},
                                        {"Tipo da Unidade", "E"},
                                        {"Descrição Tipo da Unidade", "E"},
                                        {"Ordem Imobilização", "E"},
                                        {"Tipo Instalação", "E"},
                                        {"Centro Modular", "E"},
                                        {"Unidade Cadastro", "E"},
                                        {"Atributo Tipo Bem", "E"},
                                        {"Atributo A2", "E"},
                                        {"Atributo A3", "E"},
                                        {"Atributo A4", "E"},
                                        {"Atributo A5", "E"},
                                        {"Atributo A6", "E"},
                                        {"Individualizador", "E"},
                                        {"Código Situação Contábil", "E"},
                                        {"Descrição Situação Contábil", "E"},
                                        {"Data Imobilização", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 23 names. The tipo unidade triple "`tip_unid`", "`unidade_tuni`", "`ds_tuni`" sits at
    ''' indexes 5 to 7, and "`odi`" starts the accounting block at index 8.
    ''' </summary>
    Public p7_EsquipTransfMedida() As String = {"`cod_id`",
                                "`dist`",
                                "`pac`",
                                "`sub`",
                                "`ds_sub`",
                                "`tip_unid`",
                                "`unidade_tuni`",
                                "`ds_tuni`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`descr`"}

    ''' <summary>
    ''' Holds the same 23 names in the same order as p7_EsquipTransfMedida.
    ''' </summary>
    Public p8_EsquipTransfMedida() As String = {"`cod_id`",
                                "`dist`",
                                "`pac`",
                                "`sub`",
                                "`ds_sub`",
                                "`tip_unid`",
                                "`unidade_tuni`",
                                "`ds_tuni`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`descr`"}
    '----------------
    '-- Parametros EsquipTransfServAux
    '----------------
    Public p6_EsquipTransfServAux(,) As String = {{"Código Equip. Transf. Medida", "E"},
                                        {"Código ANEEL", "E"},
                                        {"Código Subestação", "E"},
                                        {"Nome Subestação", "E"},
                                        {"Código Tipo Unidade", "E"},
                                        {"Tipo da Unidade", "E"},
                                        {"Descrição Tipo da Unidade", "E"},
                                        {"Ordem Imobilização", "E"},
                                        {"Tipo Instalação", "E"},
                                        {"Centro Modular", "E"},
                                        {"Unidade Cadastro", "E"},
                                        {"Atributo Tipo Bem", "E"},
                                        {"Atributo A2", "E"},
                                        {"Atributo A3", "E"},
                                        {"Atributo A4", "E"},
                                        {"Atributo A5", "E"},
                                        {"Atributo A6", "E"},
                                        {"Individualizador", "E"},
                                        {"Código Situação Contábil", "E"},
                                        {"Descrição Situação Contábil", "E"},
                                        {"Data Imobilização", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 22 names. This is the EsquipTransfMedida layout without "`pac`", so every later index is one
    ''' lower: "`odi`" is index 7 here but index 8 there.
    ''' </summary>
    Public p7_EsquipTransfServAux() As String = {"`cod_id`",
                                "`dist`",
                                "`sub`",
                                "`ds_sub`",
                                "`tip_unid`",
                                "`unidade_tuni`",
                                "`ds_tuni`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`descr`"}

    ''' <summary>
    ''' Holds the same 22 names in the same order as p7_EsquipTransfServAux.
    ''' </summary>
    Public p8_EsquipTransfServAux() As String = {"`cod_id`",
                                "`dist`",
                                "`sub`",
                                "`ds_sub`",
                                "`tip_unid`",
                                "`unidade_tuni`",
                                "`ds_tuni`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`descr`"}
    '----------------
    '-- Parametros EsquipCompReativo
    '----------------
    Public p6_EsquipCompReativo(,) As String = {{"Código Equip. Comp. Reativo", "E"},
                                        {"Código ANEEL", "E"},
                                        {"Ponto Acopl. Comum Elétr. 1", "E"},
                                        {"Ponto Acopl. Comum Elétr. 2", "E"},
                                        {"Código Subestação", "E"},
                                        {"Nome Subestação", "E"},
                                        {"Ordem Imobilização", "E"},
                                        {"Tipo Instalação", "E"},
                                        {"Centro Modular", "E"},
                                        {"Unidade Cadastro", "E"},
                                        {"Atributo Tipo Bem", "E"},
                                        {"Atributo A2", "E"},
                                        {"Atributo A3", "E"},
                                        {"Atributo A4", "E"},
                                        {"Atributo A5", "E"},
                                        {"Atributo A6", "E"},
                                        {"Individualizador", "E"},
                                        {"Código Situação Contábil", "E"},
                                        {"Descrição Situação Contábil", "E"},
                                        {"Data Imobilização", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 21 names. It has two coupling points, "`pac_1`" and "`pac_2`", and no tipo unidade triple,
    ''' so "`odi`" is index 6.
    ''' </summary>
    Public p7_EsquipCompReativo() As String = {"`cod_id`",
                                "`dist`",
                                "`pac_1`",
                                "`pac_2`",
                                "`sub`",
                                "`ds_sub`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`descr`"}

    ''' <summary>
    ''' Holds the same 21 names in the same order as p7_EsquipCompReativo.
    ''' </summary>
    Public p8_EsquipCompReativo() As String = {"`cod_id`",
                                "`dist`",
                                "`pac_1`",
                                "`pac_2`",
                                "`sub`",
                                "`ds_sub`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`descr`"}
    '----------------
    '-- Parametros EsquipSistAter
    '----------------
    Public p6_EsquipSistAter(,) As String = {{"Código Equip. Sist. Aterramento", "E"},
                                        {"Código ANEEL", "E"},
                                        {"Código Subestação", "E"},
                                        {"Nome Subestação", "E"},
                                        {"Código Tipo Unidade", "E"},
                                        {"Tipo da Unidade", "E"},
                                        {"Descrição Tipo da Unidade", "E"},
                                        {"Ordem Imobilização", "E"},
                                        {"Tipo Instalação", "E"},
                                        {"Centro Modular", "E"},
                                        {"Unidade Cadastro", "E"},
                                        {"Atributo Tipo Bem", "E"},
                                        {"Atributo A2", "E"},
                                        {"Atributo A3", "E"},
                                        {"Atributo A4", "E"},
                                        {"Atributo A5", "E"},
                                        {"Atributo A6", "E"},
                                        {"Individualizador", "E"},
                                        {"Código Situação Contábil", "E"},
                                        {"Descrição Situação Contábil", "E"},
                                        {"Compr. Sistema (m)", "E"},
                                        {"Data Imobilização", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 23 names. "`comp`" at index 20 comes before "`dat_imo`" at 21, matching the caption order
    ''' "Compr. Sistema (m)" then "Data Imobilização".
    ''' </summary>
    Public p7_EsquipSistAter() As String = {"`cod_id`",
                                "`dist`",
                                "`sub`",
                                "`ds_sub`",
                                "`tip_unid`",
                                "`unidade_tuni`",
                                "`ds_tuni`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`comp`",
                                "`dat_imo`",
                                "`descr`"}

    ''' <summary>
    ''' Holds the same 23 names in the same order as p7_EsquipSistAter.
    ''' </summary>
    Public p8_EsquipSistAter() As String = {"`cod_id`",
                                "`dist`",
                                "`sub`",
                                "`ds_sub`",
                                "`tip_unid`",
                                "`unidade_tuni`",
                                "`ds_tuni`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`comp`",
                                "`dat_imo`",
                                "`descr`"}
    '----------------
    '-- Parametros EloFus
    '----------------
    Public p6_EloFus(,) As String = {{"Código Elo Fusível", "E"},
                                         {"Descrição Elo Fusível", "E"}}

    ''' <summary>
    ''' Two-field lookup, both names backticked.
    ''' </summary>
    Public p7_EloFus() As String = {"`cod_id`",
                                      "`descr`"}
    ''' <summary>
    ''' Identical to p7_EloFus.
    ''' </summary>
    Public p8_EloFus() As String = {"`cod_id`",
                                      "`descr`"}
    '----------------
    '-- Parametros MeioIsola
    '----------------
    Public p6_MeioIsola(,) As String = {{"Código Meio Isolante", "E"},
                                         {"Descrição Meio Isolante", "E"}}

    ''' <summary>
    ''' Two-field lookup: "`cod_id`" under "Código Meio Isolante" and "`descr`" under its
    ''' description.
    ''' </summary>
    Public p7_MeioIsola() As String = {"`cod_id`",
                                      "`descr`"}
    ''' <summary>
    ''' Identical to p7_MeioIsola.
    ''' </summary>
    Public p8_MeioIsola() As String = {"`cod_id`",
                                      "`descr`"}
    '----------------
    '-- Parametros CorreNomi
    '----------------
    Public p6_CorreNomi(,) As String = {{"Código Corrente Nominal", "E"},
                                        {"Corrente Nominal", "E"},
                                         {"Descrição Corrente Nominal", "E"}}

    ''' <summary>
    ''' "`corr`" at index 1 sits under "Corrente Nominal". In equipment lists the same value appears
    ''' as "`corr_tcor`", and the DDA tcor set names it "`cor`".
    ''' </summary>
    Public p7_CorreNomi() As String = {"`cod_id`",
                                        "`corr`",
                                      "`descr`"}
    ''' <summary>
    ''' Identical to p7_CorreNomi.
    ''' </summary>
    Public p8_CorreNomi() As String = {"`cod_id`",
                                        "`corr`",
                                      "`descr`"}

    '----------------
    '-- Parametros EquipSecc
    '----------------
    Public p6_EquipSecc(,) As String = {{"Código Equip. Seccionador", "E"},
                                        {"Código ANEEL", "E"},
                                        {"Ponto Acopl. Comum Elétr. 1", "E"},
                                        {"Ponto Acopl. Comum Elétr. 2", "E"},
                                        {"Código Classe Tensão", "E"},
                                        {"Classe de tensão (V)", "E"},
                                        {"Descrição Classe Tensão", "E"},
                                        {"Código Elo Fusível", "E"},
                                        {"Descrição Elo Fusível", "E"},
                                        {"Código Meio Isolante", "E"},
                                        {"Descrição Meio Isolante", "E"},
                                        {"Código Fases Conexão", "E"},
                                        {"Quant. Fios Conexão", "E"},
                                        {"Quant. Fases Conexão", "E"},
                                        {"Código Corrente Nominal", "E"},
                                        {"Corrente Nominal", "E"},
                                        {"Descrição Corrente Nominal", "E"},
                                        {"Ordem Imobilização", "E"},
                                        {"Tipo Instalação", "E"},
                                        {"Centro Modular", "E"},
                                        {"Unidade Cadastro", "E"},
                                        {"Atributo Tipo Bem", "E"},
                                        {"Atributo A2", "E"},
                                        {"Atributo A3", "E"},
                                        {"Atributo A4", "E"},
                                        {"Atributo A5", "E"},
                                        {"Atributo A6", "E"},
                                        {"Individualizador", "E"},
                                        {"Código Situação Contábil", "E"},
                                        {"Descrição Situação Contábil", "E"},
                                        {"Data Imobilização", "E"},
                                        {"Realização Abertura com Carga", "E"},
                                        {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 33 names. The groups are the clas_ten triple, the "`elo_fsv`"/"`ds_tcapelfu`" pair, the
    ''' "`mei_iso`"/"`ds_tmeiiso`" pair, the fas_con triple and the cor_nom triple. "`aber_crg`" is
    ''' index 31, just before "`descr`".
    ''' </summary>
    Public p7_EquipSecc() As String = {"`cod_id`",
                                "`dist`",
                                "`pac_1`",
                                "`pac_2`",
                                "`clas_ten`",
                                "`ten_tclaten`",
                                "`ds_tclaten`",
                                "`elo_fsv`",
                                "`ds_tcapelfu`",
                                "`mei_iso`",
                                "`ds_tmeiiso`",
                                "`fas_con`",
                                "`quant_fios_tfascon`",
                                "`fases_tfascon`",
                                "`cor_nom`",
                                "`corr_tcor`",
                                "`ds_tcor`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`aber_crg`",
                                "`descr`"}

    ''' <summary>
    ''' Holds the same 33 names in the same order as p7_EquipSecc.
    ''' </summary>
    Public p8_EquipSecc() As String = {"`cod_id`",
                                "`dist`",
                                "`pac_1`",
                                "`pac_2`",
                                "`clas_ten`",
                                "`ten_tclaten`",
                                "`ds_tclaten`",
                                "`elo_fsv`",
                                "`ds_tcapelfu`",
                                "`mei_iso`",
                                "`ds_tmeiiso`",
                                "`fas_con`",
                                "`quant_fios_tfascon`",
                                "`fases_tfascon`",
                                "`cor_nom`",
                                "`corr_tcor`",
                                "`ds_tcor`",
                                "`odi`",
                                "`ti`",
                                "`cm`",
                                "`tuc`",
                                "`a1`",
                                "`a2`",
                                "`a3`",
                                "`a4`",
                                "`a5`",
                                "`a6`",
                                "`iduc`",
                                "`sitcont`",
                                "`ds_tsitcont`",
                                "`dat_imo`",
                                "`aber_crg`",
                                "`descr`"}
    '----------------
    '-- Parametros EquipMed
    '----------------
    Public p6_EquipMed(,) As String = {{"Código Equip. Medidor", "E"},
                                     {"Código ANEEL", "E"},
                                     {"Ponto Acopl. Comum Elétr.", "E"},
                                     {"Código Tipo Unidade", "E"},
                                     {"Tipo da Unidade", "E"},
                                     {"Descrição Tipo Unidade", "E"},
                                     {"Código Fases Conexão", "E"},
                                     {"Quant. Fios Conexão", "E"},
                                     {"Quant. Fases Conexão", "E"},
                                     {"Tipo Medição", "E"},
                                     {"Ordem Imobilização", "E"},
                                     {"Tipo Instalação", "E"},
                                     {"Centro Modular", "E"},
                                     {"Unidade Cadastro", "E"},
                                     {"Atributo Tipo Bem", "E"},
                                     {"Atributo A2", "E"},
                                     {"Atributo A3", "E"},
                                     {"Atributo A4", "E"},
                                     {"Atributo A5", "E"},
                                     {"Atributo A6", "E"},
                                       {"Código Situação Contábil", "E"},
                                     {"Descrição Situação Contábil", "E"},
                                     {"Data Imobilização", "E"},
                                     {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 24 names with no "`iduc`", matching the caption table, which has no Individualizador row.
    ''' That puts "`sitcont`" at index 20 here, while it sits right after "`iduc`" in the other
    ''' equipment lists.
    ''' </summary>
    Public p7_EquipMed() As String = {"`cod_id`",
                                     "`dist`",
                                      "`pac`",
                                      "`tip_unid`",
                                      "`unidade_tuni`",
                                      "`ds_tuni`",
                                      "`fas_con`",
                                      "`quant_fios_tfascon`",
                                      "`fases_tfascon`",
                                      "`tipmed`",
                                         "`odi`",
                                      "`ti`",
                                      "`cm`",
                                      "`tuc`",
                                      "`a1`",
                                      "`a2`",
                                      "`a3`",
                                      "`a4`",
                                      "`a5`",
                                      "`a6`",
                                      "`sitcont`",
                                      "`ds_tsitcont`",
                                      "`dat_imo`",
                                      "`descr`"}

    ''' <summary>
    ''' Holds the same 24 names in the same order as p7_EquipMed.
    ''' </summary>
    Public p8_EquipMed() As String = {"`cod_id`",
                                     "`dist`",
                                      "`pac`",
                                      "`tip_unid`",
                                      "`unidade_tuni`",
                                      "`ds_tuni`",
                                      "`fas_con`",
                                      "`quant_fios_tfascon`",
                                      "`fases_tfascon`",
                                      "`tipmed`",
                                           "`odi`",
                                      "`ti`",
                                      "`cm`",
                                      "`tuc`",
                                      "`a1`",
                                      "`a2`",
                                      "`a3`",
                                      "`a4`",
                                      "`a5`",
                                      "`a6`",
                                     "`sitcont`",
                                      "`ds_tsitcont`",
                                      "`dat_imo`",
                                      "`descr`"}
    '----------------
    '-- Parametros TipoReg
    '----------------
    Public p6_TipoReg(,) As String = {{"Código Tipo Regulador", "E"},
                                         {"Descrição Tipo Regulador", "E"}}

    ''' <summary>
    ''' Two-field lookup: "`cod_id`" at index 0 and "`descr`" at index 1.
    ''' </summary>
    Public p7_TipoReg() As String = {"`cod_id`",
                                      "`descr`"}
    ''' <summary>
    ''' Identical to p7_TipoReg.
    ''' </summary>
    Public p8_TipoReg() As String = {"`cod_id`",
                                      "`descr`"}
    '----------------
    '-- Parametros TransPoten
    '----------------
    Public p6_TransPoten(,) As String = {{"Código Transformador Potencial", "E"},
                                         {"Descrição Transformador Potencial", "E"}}

    ''' <summary>
    ''' Two-field lookup, paired with the captions for the transformador potencial code and
    ''' description.
    ''' </summary>
    Public p7_TransPoten() As String = {"`cod_id`",
                                      "`descr`"}
    ''' <summary>
    ''' Identical to p7_TransPoten.
    ''' </summary>
    Public p8_TransPoten() As String = {"`cod_id`",
                                      "`descr`"}
    '----------------
    '-- Parametros TransCorre
    '----------------
    Public p6_TransCorre(,) As String = {{"Código Transformador Corrente", "E"},
                                         {"Descrição Transformador Corrente", "E"}}

    ''' <summary>
    ''' Two-field lookup, paired with the captions for the transformador corrente code and
    ''' description.
    ''' </summary>
    Public p7_TransCorre() As String = {"`cod_id`",
                                      "`descr`"}
    ''' <summary>
    ''' Identical to p7_TransCorre.
    ''' </summary>
    Public p8_TransCorre() As String = {"`cod_id`",
                                      "`descr`"}

    '----------------
    '-- Parametros EsquipRegulador
    '----------------
    Public p6_EsquipRegulador(,) As String = {{"Código Equip. Regulador", "E"},
                                      {"Código ANEEL", "E"},
                                      {"Ponto Acopl. Comum Elétr. 1", "E"},
                                      {"Ponto Acopl. Comum Elétr. 2", "E"},
                                      {"Código Potência Nominal", "E"},
                                      {"Potência Aparente (kVA)", "E"},
                                      {"Descrição Potência Aparente", "E"},
                                      {"Código Tipo Regulador", "E"},
                                      {"Descrição Tipo Regulador", "E"},
                                      {"Tensão de regulação", "E"},
                                      {"Código Lig. Fase Prim.", "E"},
                                      {"Quant. Fios Lig. Prim.", "E"},
                                      {"Quant. Fases Lig. Prim.", "E"},
                                      {"Código Lig. Fase Sec.", "E"},
                                      {"Quant. Fios Lig. Sec.", "E"},
                                      {"Quant. Fases Lig. Sec.", "E"},
                                      {"Código Corrente Nominal", "E"},
                                     {"Corrente (A)", "E"},
                                      {"Descrição Corrente", "E"},
                                      {"Código Transf. Potencial", "E"},
                                      {"Descrição Transf. Potencial", "E"},
                                      {"Código Transf. Corrente", "E"},
                                      {"Descrição Transf. Corrente", "E"},
                                      {"Ordem Imobilização", "E"},
                                      {"Tipo Instalação", "E"},
                                      {"Centro Modular", "E"},
                                      {"Unidade Cadastro", "E"},
                                      {"Atributo Tipo Bem", "E"},
                                      {"Atributo A2", "E"},
                                      {"Atributo A3", "E"},
                                      {"Atributo A4", "E"},
                                      {"Atributo A5", "E"},
                                      {"Atributo A6", "E"},
                                      {"Individualizador", "E"},
                                      {"Código Situação Contábil", "E"},
                                      {"Descrição Situação Contábil", "E"},
                                      {"Data Imobilização", "E"},
                                      {"Perc. Perda Ferro (%)", "E"},
                                      {"Perc. Perda Total (%)", "E"},
                                      {"Perc. Resistência (%)", "E"},
                                      {"Perc. Reatância Prim. para Secun. (%)", "E"},
                                            {"1º período (kWh)", "E"},
                                      {"2º período (kWh)", "E"},
                                          {"3º período (kWh)", "E"},
                                      {"4º período (kWh)", "E"},
                                      {"5º período (kWh)", "E"},
                                      {"6º período (kWh)", "E"},
                                      {"7º período (kWh)", "E"},
                                      {"8º período (kWh)", "E"},
                                      {"9º período (kWh)", "E"},
                                     {"10º período (kWh)", "E"},
                                     {"11º período (kWh)", "E"},
                                     {"12º período (kWh)", "E"},
                                      {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Groups run in this order: the pot triple, the "`tip_regu`"/"`ds_tregu`" pair, "`ten_reg`",
    ''' the primary connection fields, the secondary connection fields starting at "`lig_fas_s`",
    ''' and the cor_nom triple. Then come "`rel_tp`"/"`ds_treltp`", "`rel_tc`"/"`ds_treltc`", the
    ''' accounting block, "`r`", "`xhl`", twelve "`ene_NN`" values and "`descr`".
    ''' </summary>
    Public p7_EsquipRegulador() As String = {"`cod_id`",
                                              "`dist`",
                                              "`pac_1`",
                                              "`pac_2`",
                                              "`pot_nom`",
                                              "`pot_tpotaprt`",
                                              "`ds_tpotaprt`",
                                              "`tip_regu`",
                                              "`ds_tregu`",
                                              "`ten_reg`",
                                              "`lig_fas_p`",
                                              "`quant_fios_tfascon_p`",
                                              "`fases_tfascon_p`",
                                              "`lig_fas_s`",
                                              "`quant_fios_tfascon_s`",
                                              "`fases_tfascon_s`",
                                              "`cor_nom`",
                                              "`corr_tcor`",
                                              "`ds_tcor`",
                                              "`rel_tp`",
                                              "`ds_treltp`",
                                              "`rel_tc`",
                                              "`ds_treltc`",
                                              "`odi`",
                                              "`ti`",
                                              "`cm`",
                                              "`tuc`",
                                              "`a1`",
                                              "`a2`",
                                              "`a3`",
                                              "`a4`",
                                              "`a5`",
                                              "`a6`",
                                              "`iduc`",
                                              "`sitcont`",
                                              "`ds_tsitcont`",
                                              "`dat_imo`",
                                              "`per_fer`",
                                              "`per_tot`",
                                              "`r`",
                                              "`xhl`",
                                              "`ene_01`",
                                              "`ene_02`",
                                              "`ene_03`",
                                              "`ene_04`",
                                              "`ene_05`",
                                              "`ene_06`",
                                              "`ene_07`",
                                              "`ene_08`",
                                              "`ene_09`",
                                              "`ene_10`",
                                              "`ene_11`",
                                              "`ene_12`",
                                              "`descr`"}

    ''' <summary>
    ''' Holds the same names in the same order as p7_EsquipRegulador.
    ''' </summary>
    Public p8_EsquipRegulador() As String = {"`cod_id`",
                                              "`dist`",
                                              "`pac_1`",
                                              "`pac_2`",
                                              "`pot_nom`",
                                              "`pot_tpotaprt`",
                                              "`ds_tpotaprt`",
                                              "`tip_regu`",
                                              "`ds_tregu`",
                                              "`ten_reg`",
                                              "`lig_fas_p`",
                                              "`quant_fios_tfascon_p`",
                                              "`fases_tfascon_p`",
                                              "`lig_fas_s`",
                                              "`quant_fios_tfascon_s`",
                                              "`fases_tfascon_s`",
                                              "`cor_nom`",
                                              "`corr_tcor`",
                                              "`ds_tcor`",
                                              "`rel_tp`",
                                              "`ds_treltp`",
                                              "`rel_tc`",
                                              "`ds_treltc`",
                                              "`odi`",
                                              "`ti`",
                                              "`cm`",
                                              "`tuc`",
                                              "`a1`",
                                              "`a2`",
                                              "`a3`",
                                              "`a4`",
                                              "`a5`",
                                              "`a6`",
                                              "`iduc`",
                                              "`sitcont`",
                                              "`ds_tsitcont`",
                                              "`dat_imo`",
                                              "`per_fer`",
                                              "`per_tot`",
                                              "`r`",
                                              "`xhl`",
                                              "`ene_01`",
                                              "`ene_02`",
                                              "`ene_03`",
                                              "`ene_04`",
                                              "`ene_05`",
                                              "`ene_06`",
                                              "`ene_07`",
                                              "`ene_08`",
                                              "`ene_09`",
                                              "`ene_10`",
                                              "`ene_11`",
                                              "`ene_12`",
                                              "`descr`"}
    '----------------
    '-- Parametros TipoGeomeCabo
    '----------------
    Public p6_TipoGeomeCabo(,) As String = {{"Código Tipo Geometria Cabo", "E"},
                                            {"Descrição Tipo Geometria Cabo", "E"}}

    ''' <summary>
    ''' Two-field lookup for the cable geometry type.
    ''' </summary>
    Public p7_TipoGeomeCabo() As String = {"`cod_id`",
                                     "`descr`"}
    ''' <summary>
    ''' Identical to p7_TipoGeomeCabo.
    ''' </summary>
    Public p8_TipoGeomeCabo() As String = {"`cod_id`",
                                     "`descr`"}
    '----------------
    '-- Parametros TipoFormaCabo
    '----------------
    Public p6_TipoFormaCabo(,) As String = {{"Código Tipo Formação Cabo", "E"},
                                            {"Descrição Tipo Formação Cabo", "E"}}

    ''' <summary>
    ''' Two-field lookup for the cable formation type.
    ''' </summary>
    Public p7_TipoFormaCabo() As String = {"`cod_id`",
                               "`descr`"}
    ''' <summary>
    ''' Identical to p7_TipoFormaCabo.
    ''' </summary>
    Public p8_TipoFormaCabo() As String = {"`cod_id`",
                               "`descr`"}
    '----------------
    '-- Parametros TipoBitolaFase
    '----------------
    Public p6_TipoBitolaFase(,) As String = {{"Código Tipo Bitola Fase", "E"},
                                            {"Descrição Tipo Bitola Fase", "E"}}

    ''' <summary>
    ''' Two-field lookup for the phase bitola type.
    ''' </summary>
    Public p7_TipoBitolaFase() As String = {"`cod_id`",
                                            "`descr`"}
    ''' <summary>
    ''' Identical to p7_TipoBitolaFase.
    ''' </summary>
    Public p8_TipoBitolaFase() As String = {"`cod_id`",
                                            "`descr`"}
    '----------------
    '-- Parametros TipoMaterialFase
    '----------------
    Public p6_TipoMaterialFase(,) As String = {{"Código Tipo Material Fase", "E"},
                                            {"Descrição Tipo Material Fase", "E"}}

    ''' <summary>
    ''' Two-field lookup for the phase material type.
    ''' </summary>
    Public p7_TipoMaterialFase() As String = {"`cod_id`",
                                                     "`descr`"}
    ''' <summary>
    ''' Identical to p7_TipoMaterialFase.
    ''' </summary>
    Public p8_TipoMaterialFase() As String = {"`cod_id`",
                                                     "`descr`"}
    '----------------
    '-- Parametros TipoIsolacaoFase
    '----------------
    Public p6_TipoIsolacaoFase(,) As String = {{"Código Tipo Isolação Fase", "E"},
                                            {"Descrição Tipo Isolação Fase", "E"}}

    ''' <summary>
    ''' Two-field lookup for the phase isolação type.
    ''' </summary>
    Public p7_TipoIsolacaoFase() As String = {"`cod_id`",
                                                         "`descr`"}
    ''' <summary>
    ''' Identical to p7_TipoIsolacaoFase.
    ''' </summary>
    Public p8_TipoIsolacaoFase() As String = {"`cod_id`",
                                                         "`descr`"}

    '----------------
    '-- Parametros UniConsumAltaTensao
    '----------------
    Public p6_UniConsumAltaTensao(,) As String = {{"Código Identif.", "E"},
                            {"Código Ponto Notável", "E"},
        {"Código Distr. ANEEL", "E"},
        {"Ponto Acoplam. Comum Elétrico", "E"},
        {"Código CEG", "E"},
        {"Nome Circuito Alta Tensão", "E"},
        {"Nome da Subestação", "E"},
        {"Nome do Conjunto", "E"},
        {"Municipal Digital", "E"},
        {"Logradouro Unid. Consum.", "E"},
        {"Bairro Unid. Consum.", "E"},
        {"CEP", "E"},
        {"Descrição Classe e Subclasse", "E"},
        {"Descrição Ativ. Econômica", "E"},
        {"Código Tipol. Carga Assoc.", "E"},
        {"Descrição Quant. Fios", "E"},
        {"Descrição Quant. Fases", "E"},
        {"Descrição Grupo Tensão", "E"},
        {"Descrição da Tensão", "E"},
        {"Descrição Grupo Tarifário", "E"},
        {"Descrição Situação Ativação", "E"},
        {"Descrição da Área de Localização", "E"},
        {"Data de conexão", "E"},
        {"Carga Instalada (kW)", "E"},
        {"Consum. Livre ou Parcial Livre", "E"},
        {"Demanda NA Ponta 1º período", "E"},
        {"Demanda NA Ponta 2º período", "E"},
        {"Demanda NA Ponta 3º período", "E"},
        {"Demanda NA Ponta 4º período", "E"},
        {"Demanda NA Ponta 5º período", "E"},
        {"Demanda NA Ponta 6º período", "E"},
        {"Demanda NA Ponta 7º período", "E"},
        {"Demanda NA Ponta 8º período", "E"},
        {"Demanda NA Ponta 9º período", "E"},
        {"Demanda NA Ponta 10º período", "E"},
        {"Demanda NA Ponta 11º período", "E"},
        {"Demanda NA Ponta 12º período", "E"},
{"Demanda FORA de Ponta 1º período", "E"},
        {"Demanda FORA de Ponta 2º período", "E"},
        {"Demanda FORA de Ponta 3º período", "E"},
        {"Demanda FORA de Ponta 4º período", "E"},
        {"Demanda FORA de Ponta 5º período", "E"},
        {"Demanda FORA de Ponta 6º período", "E"},
        {"Demanda FORA de Ponta 7º período", "E"},
        {"Demanda FORA de Ponta 8º período", "E"},
        {"Demanda FORA de Ponta 9º período", "E"},
        {"Demanda FORA de Ponta 10º período", "E"},
        {"Demanda FORA de Ponta 11º período", "E"},
        {"Demanda FORA de Ponta 12º período", "E"},
        {"Energia NA Ponta 1º período", "E"},
        {"Energia NA Ponta 2º período", "E"},
        {"Energia NA Ponta 3º período", "E"},
        {"Energia NA Ponta 4º período", "E"},
        {"Energia NA Ponta 5º período", "E"},
        {"Energia NA Ponta 6º período", "E"},
        {"Energia NA Ponta 7º período", "E"},
        {"Energia NA Ponta 8º período", "E"},
        {"Energia NA Ponta 9º período", "E"},
        {"Energia NA Ponta 10º período", "E"},
        {"Energia NA Ponta 11º período", "E"},
        {"Energia NA Ponta 12º período", "E"},
        {"Energia FORA de Ponta 1º período", "E"},
        {"Energia FORA de Ponta 21º período", "E"},
        {"Energia FORA de Ponta 3º período", "E"},
        {"Energia FORA de Ponta 4º período", "E"},
        {"Energia FORA de Ponta 5º período", "E"},
        {"Energia FORA de Ponta 6º período", "E"},
        {"Energia FORA de Ponta 7º período", "E"},
        {"Energia FORA de Ponta 8º período", "E"},
        {"Energia FORA de Ponta 9º período", "E"},
        {"Energia FORA de Ponta 10º período", "E"},
        {"Energia FORA de Ponta 11º período", "E"},
        {"Energia FORA de Ponta 12º período", "E"},
{"DIC", "E"},
        {"FIC", "E"},
        {"Consum. não Possui Rede Assoc. Baixa Tensão", "E"}, {"Descrição livre", "E"}}

    ''' <summary>
    ''' 77 names. After 25 identifying fields come four blocks of twelve: "`dem_p_NN`" at indexes 25
    ''' to 36, "`dem_f_NN`" at 37 to 48, "`ene_p_NN`" at 49 to 60 and "`ene_f_NN`" at 61 to 72.
    ''' "`dic`", "`fic`", "`semred`" and "`descr`" end the list at 73 to 76.
    ''' </summary>
    Public p7_UniConsumAltaTensao() As String = {"`cod_id`",
            "`pn_con`",
            "`dist`",
            "`pac`",
            "`ceg`",
            "`ds_ctat`",
            "`ds_sub`",
            "`ds_conj`",
            "`mun`",
            "`lgrd`",
            "`brr`",
            "`cep`",
            "`ds_tclasubcla`",
            "`ds_cnae`",
            "`tip_cc`",
            "`quant_fios_tfascon`",
            "`fases_tfascon`",
            "`ds_tgruten`",
            "`ds_tten`",
            "`ds_tgrutar`",
            "`ds_tsitati`",
            "`ds_tare`",
            "`dat_con`",
            "`car_inst`",
            "`liv`",
            "`dem_p_01`",
            "`dem_p_02`",
            "`dem_p_03`",
            "`dem_p_04`",
            "`dem_p_05`",
            "`dem_p_06`",
            "`dem_p_07`",
            "`dem_p_08`",
            "`dem_p_09`",
            "`dem_p_10`",
            "`dem_p_11`",
            "`dem_p_12`",
            "`dem_f_01`",
            "`dem_f_02`",
            "`dem_f_03`",
            "`dem_f_04`",
            "`dem_f_05`",
            "`dem_f_06`",
            "`dem_f_07`",
            "`dem_f_08`",
            "`dem_f_09`",
            "`dem_f_10`",
            "`dem_f_11`",
            "`dem_f_12`",
            "`ene_p_01`",
            "`ene_p_02`",
            "`ene_p_03`",
            "`ene_p_04`",
            "`ene_p_05`",
            "`ene_p_06`",
            "`ene_p_07`",
            "`ene_p_08`",
            "`ene_p_09`",
            "`ene_p_10`",
            "`ene_p_11`",
            "`ene_p_12`",
            "`ene_f_01`",
            "`ene_f_02`",
            "`ene_f_03`",
            "`ene_f_04`",
            "`ene_f_05`",
            "`ene_f_06`",
            "`ene_f_07`",
            "`ene_f_08`",
            "`ene_f_09`",
            "`ene_f_10`",
            "`ene_f_11`",
            "`ene_f_12`",
            "`dic`",
            "`fic`",
            "`semred`",
            "`descr`"}

    ''' <summary>
    ''' Holds the same 77 names in the same order as p7_UniConsumAltaTensao.
    ''' </summary>
    Public p8_UniConsumAltaTensao() As String = {"`cod_id`",
            "`pn_con`",
            "`dist`",
            "`pac`",
            "`ceg`",
            "`ds_ctat`",
            "`ds_sub`",
            "`ds_conj`",
            "`mun`",
            "`lgrd`",
            "`brr`",
            "`cep`",
            "`ds_tclasubcla`",
            "`ds_cnae`",
            "`tip_cc`",
            "`quant_fios_tfascon`",
            "`fases_tfascon`",
            "`ds_tgruten`",
            "`ds_tten`",
            "`ds_tgrutar`",
            "`ds_tsitati`",
            "`ds_tare`",
            "`dat_con`",
            "`car_inst`",
            "`liv`",
            "`dem_p_01`",
            "`dem_p_02`",
            "`dem_p_03`",
            "`dem_p_04`",
            "`dem_p_05`",
            "`dem_p_06`",
            "`dem_p_07`",
            "`dem_p_08`",
            "`dem_p_09`",
            "`dem_p_10`",
            "`dem_p_11`",
            "`dem_p_12`",
            "`dem_f_01`",
            "`dem_f_02`",
            "`dem_f_03`",
            "`dem_f_04`",
            "`dem_f_05`",
            "`dem_f_06`",
            "`dem_f_07`",
            "`dem_f_08`",
            "`dem_f_09`",
            "`dem_f_10`",
            "`dem_f_11`",
            "`dem_f_12`",
            "`ene_p_01`",
            "`ene_p_02`",
            "`ene_p_03`",
            "`ene_p_04`",
            "`ene_p_05`",
            "`ene_p_06`",
            "`ene_p_07`",
            "`ene_p_08`",
            "`ene_p_09`",
            "`ene_p_10`",
            "`ene_p_11`",
            "`ene_p_12`",
            "`ene_f_01`",
            "`ene_f_02`",
            "`ene_f_03`",
            "`ene_f_04`",
            "`ene_f_05`",
            "`ene_f_06`",
            "`ene_f_07`",
            "`ene_f_08`",
            "`ene_f_09`",
            "`ene_f_10`",
            "`ene_f_11`",
            "`ene_f_12`",
            "`dic`",
            "`fic`",
            "`semred`",
            "`descr`"}
    '----------------
    '-- Parametros UniConsumBaixaTensao
    '----------------
    Public p6_UniConsumBaixaTensao(,) As String = {{"Código Identif.", "E"},
        {"Código Distr. ANEEL", "E"},
        {"Ponto Acoplam. Comum Elétrico", "E"},
        {"Código CEG", "E"},
        {"Código Ponto Notável", "E"},
        {"Código Transf. Distribuição", "E"},
        {"Código Transf. Subestação", "E"},
        {"Nome Circuito Média Tensão", "E"},
        {"Nome da Subestação", "E"},
        {"Nome do Conjunto", "E"},
        {"Municipal Digital", "E"},
        {"Logradouro Unid. Consum.", "E"},
        {"Bairro Unid. Consum.", "E"},
        {"CEP", "E"},
        {"Descrição Classe e Subclasse", "E"},
        {"Descrição Ativ. Econômica", "E"},
        {"Código Tipol. Carga Assoc.", "E"},
        {"Descrição Quant. Fios", "E"},
        {"Descrição Quant. Fases", "E"},
        {"Descrição Grupo Tensão", "E"},
        {"Descrição da Tensão", "E"},
        {"Descrição Grupo Tarifário", "E"},
        {"Descrição Situação Ativação", "E"},
        {"Descrição da Área de Localização", "E"},
        {"Data de conexão", "E"},
        {"Carga Instalada (kW)", "E"},
        {"Consum. Livre ou Parcial Livre", "E"},
        {"Energia Ativa 1º Período", "E"},
        {"Energia Ativa 2º Período", "E"},
        {"Energia Ativa 3º Período", "E"},
        {"Energia Ativa 4º Período", "E"},
        {"Energia Ativa 5º Período", "E"},
        {"Energia Ativa 6º Período", "E"},
        {"Energia Ativa 7º Período", "E"},
        {"Energia Ativa 8º Período", "E"},
        {"Energia Ativa 9º Período", "E"},
        {"Energia Ativa 10º Período", "E"},
        {"Energia Ativa 11º Período", "E"},
        {"Energia Ativa 12º Período", "E"},
        {"DIC", "E"},
        {"FIC", "E"},
        {"Consum. não Possui Rede Assoc. Baixa Tensão", "E"}, {"Descrição livre", "E"}}

    ''' <summary>
    ''' 43 names. Unlike the alta tensão list, "`pn_con`" is at index 4 after "`ceg`", and
    ''' "`uni_tr_d`" and "`uni_tr_s`" follow at 5 and 6. There is a single "`ene_NN`" block at
    ''' indexes 27 to 38. The shared field names therefore do not sit at the same indexes across the
    ''' three consumer tables.
    ''' </summary>
    Public p7_UniConsumBaixaTensao() As String = {"`cod_id`",
            "`dist`",
            "`pac`",
            "`ceg`",
            "`pn_con`",
            "`uni_tr_d`",
            "`uni_tr_s`",
            "`ds_ctmt`",
            "`ds_sub`",
            "`ds_conj`",
            "`mun`",
            "`lgrd`",
            "`brr`",
            "`cep`",
            "`ds_tclasubcla`",
            "`ds_cnae`",
            "`tip_cc`",
            "`quant_fios_tfascon`",
            "`fases_tfascon`",
            "`ds_tgruten`",
            "`ds_tten`",
            "`ds_tgrutar`",
            "`ds_tsitati`",
            "`ds_tare`",
            "`dat_con`",
            "`car_inst`",
            "`liv`",
            "`ene_01`",
            "`ene_02`",
            "`ene_03`",
            "`ene_04`",
            "`ene_05`",
            "`ene_06`",
            "`ene_07`",
            "`ene_08`",
            "`ene_09`",
            "`ene_10`",
            "`ene_11`",
            "`ene_12`",
            "`dic`",
            "`fic`",
            "`semred`",
            "`descr`"}
    ''' <summary>
    ''' Holds the same 43 names in the same order as p7_UniConsumBaixaTensao.
    ''' </summary>
    Public p8_UniConsumBaixaTensao() As String = {"`cod_id`",
           "`dist`",
           "`pac`",
           "`ceg`",
           "`pn_con`",
           "`uni_tr_d`",
           "`uni_tr_s`",
           "`ds_ctmt`",
           "`ds_sub`",
           "`ds_conj`",
           "`mun`",
           "`lgrd`",
           "`brr`",
           "`cep`",
           "`ds_tclasubcla`",
           "`ds_cnae`",
           "`tip_cc`",
           "`quant_fios_tfascon`",
           "`fases_tfascon`",
           "`ds_tgruten`",
           "`ds_tten`",
           "`ds_tgrutar`",
           "`ds_tsitati`",
           "`ds_tare`",
           "`dat_con`",
           "`car_inst`",
           "`liv`",
           "`ene_01`",
           "`ene_02`",
           "`ene_03`",
           "`ene_04`",
           "`ene_05`",
           "`ene_06`",
           "`ene_07`",
           "`ene_08`",
           "`ene_09`",
           "`ene_10`",
           "`ene_11`",
           "`ene_12`",
           "`dic`",
           "`fic`",
           "`semred`",
           "`descr`"}
    '----------------
    '-- Parametros UniConsumMediaTensao
    '----------------
    Public p6_UniConsumMediaTensao(,) As String = {{"Código Identif.", "E"},
        {"Código Distr. ANEEL", "E"},
        {"Ponto Acoplam. Comum Elétrico", "E"},
        {"Código CEG", "E"},
        {"Código Ponto Notável", "E"},
        {"Código Transf. Subestação", "E"},
        {"Nome Circuito Média Tensão", "E"},
        {"Nome da Subestação", "E"},
        {"Nome do Conjunto", "E"},
        {"Municipal Digital", "E"},
        {"Logradouro Unid. Consum.", "E"},
        {"Bairro Unid. Consum.", "E"},
        {"CEP", "E"},
        {"Descrição Classe e Subclasse", "E"},
        {"Descrição Ativ. Econômica", "E"},
        {"Código Tipol. Carga Assoc.", "E"},
        {"Descrição Quant. Fios", "E"},
        {"Descrição Quant. Fases", "E"},
        {"Descrição Grupo Tensão", "E"},
        {"Descrição da Tensão", "E"},
        {"Descrição Grupo Tarifário", "E"},
        {"Descrição Situação Ativação", "E"},
        {"Descrição da Área de Localização", "E"},
        {"Data de conexão", "E"},
        {"Carga Instalada (kW)", "E"},
        {"Consum. Livre ou Parcial Livre", "E"},
        {"Demanda Ativa 1º Período", "E"},
        {"Demanda Ativa 2º Período", "E"},
        {"Demanda Ativa 3º Período", "E"},
        {"Demanda Ativa 4º Período", "E"},
        {"Demanda Ativa 5º Período", "E"},
        {"Demanda Ativa 6º Período", "E"},
        {"Demanda Ativa 7º Período", "E"},
        {"Demanda Ativa 8º Período", "E"},
        {"Demanda Ativa 9º Período", "E"},
        {"Demanda Ativa 10º Período", "E"},
        {"Demanda Ativa 11º Período", "E"},
        {"Demanda Ativa 12º Período", "E"},
        {"Energia Ativa 1º Período", "E"},
        {"Energia Ativa 2º Período", "E"},
        {"Energia Ativa 3º Período", "E"},
        {"Energia Ativa 4º Período", "E"},
        {"Energia Ativa 5º Período", "E"},
        {"Energia Ativa 6º Período", "E"},
        {"Energia Ativa 7º Período", "E"},
        {"Energia Ativa 8º Período", "E"},
        {"Energia Ativa 9º Período", "E"},
        {"Energia Ativa 10º Período", "E"},
        {"Energia Ativa 11º Período", "E"},
        {"Energia Ativa 12º Período", "E"},
        {"DIC", "E"},
        {"FIC", "E"},
        {"Consum. não Possui Rede Assoc. Baixa Tensão", "E"}, {"Descrição livre", "E"}}

    ''' <summary>
    ''' 54 names. This is the baixa tensão layout without "`uni_tr_d`", plus a "`dem_NN`" block at
    ''' indexes 26 to 37 ahead of "`ene_NN`" at 38 to 49. "`descr`" ends the list at index 53.
    ''' </summary>
    Public p7_UniConsumMediaTensao() As String = {"`cod_id`",
            "`dist`",
            "`pac`",
            "`ceg`",
            "`pn_con`",
            "`uni_tr_s`",
            "`ds_ctmt`",
            "`ds_sub`",
            "`ds_conj`",
            "`mun`",
            "`lgrd`",
            "`brr`",
            "`cep`",
            "`ds_tclasubcla`",
            "`ds_cnae`",
            "`tip_cc`",
            "`quant_fios_tfascon`",
            "`fases_tfascon`",
            "`ds_tgruten`",
            "`ds_tten`",
            "`ds_tgrutar`",
            "`ds_tsitati`",
            "`ds_tare`",
            "`dat_con`",
            "`car_inst`",
            "`liv`",
            "`dem_01`",
            "`dem_02`",
            "`dem_03`",
            "`dem_04`",
            "`dem_05`",
            "`dem_06`",
            "`dem_07`",
            "`dem_08`",
            "`dem_09`",
            "`dem_10`",
            "`dem_11`",
            "`dem_12`",
            "`ene_01`",
            "`ene_02`",
            "`ene_03`",
            "`ene_04`",
            "`ene_05`",
            "`ene_06`",
            "`ene_07`",
            "`ene_08`",
            "`ene_09`",
            "`ene_10`",
            "`ene_11`",
            "`ene_12`",
            "`dic`",
            "`fic`",
            "`semred`",
            "`descr`"}
    ''' <summary>
    ''' Holds the same 54 names in the same order as p7_UniConsumMediaTensao.
    ''' </summary>
    Public p8_UniConsumMediaTensao() As String = {"`cod_id`",
                  "`dist`",
                  "`pac`",
                  "`ceg`",
                  "`pn_con`",
                  "`uni_tr_s`",
                  "`ds_ctmt`",
                  "`ds_sub`",
                  "`ds_conj`",
                  "`mun`",
                  "`lgrd`",
                  "`brr`",
                  "`cep`",
                  "`ds_tclasubcla`",
                  "`ds_cnae`",
                  "`tip_cc`",
                  "`quant_fios_tfascon`",
                  "`fases_tfascon`",
                  "`ds_tgruten`",
                  "`ds_tten`",
                  "`ds_tgrutar`",
                  "`ds_tsitati`",
                  "`ds_tare`",
                  "`dat_con`",
                  "`car_inst`",
                  "`liv`",
                  "`dem_01`",
                  "`dem_02`",
                  "`dem_03`",
                  "`dem_04`",
                  "`dem_05`",
                  "`dem_06`",
                  "`dem_07`",
                  "`dem_08`",
                  "`dem_09`",
                  "`dem_10`",
                  "`dem_11`",
                  "`dem_12`",
                  "`ene_01`",
                  "`ene_02`",
                  "`ene_03`",
                  "`ene_04`",
                  "`ene_05`",
                  "`ene_06`",
                  "`ene_07`",
                  "`ene_08`",
                  "`ene_09`",
                  "`ene_10`",
                  "`ene_11`",
                  "`ene_12`",
                  "`dic`",
                  "`fic`",
                  "`semred`",
                  "`descr`"}
    '----------------
    '-- Parametros PosNorOper
    '----------------
    Public p6_PosNorOper(,) As String = {{"Código Posição Normal Operação", "E"},
                                         {"Descrição", "E"}}

    ''' <summary>
    ''' Two-field lookup for the normal operating position.
    ''' </summary>
    Public p7_PosNorOper() As String = {"`cod_id`",
                                        "descr"}
    ''' <summary>
    ''' Identical to p7_PosNorOper.
    ''' </summary>
    Public p8_PosNorOper() As String = {"`cod_id`",
                                        "descr"}
    '----------------
    '-- Parametros UniSeccioAltaTensao
    '----------------
    Public p6_UniSeccioAltaTensao(,) As String = {{"Código Identif.", "E"},
        {"Código Distr. ANEEL", "E"},
        {"Ponto Acoplam. Comum Elétrico 1", "E"},
        {"Ponto Acoplam. Comum Elétrico 2", "E"},
        {"Quantidade de Fios", "E"},
        {"Quantidade de Fases", "E"},
        {"Descrição Situação Ativação", "E"},
        {"Descrição Tipo Unidade", "E"},
        {"Descrição Posição Nor. Op.", "E"},
        {"Descrição Elo Fusível", "E"},
        {"Descrição Corrente", "E"},
        {"Unidade é Telecomandada", "E"},
        {"Data de Conexão", "E"},
        {"Nome Subestação", "E"},
        {"Nome do Conjunto", "E"},
        {"Municipal Digital", "E"},
        {"Descrição da Posse", "E"},
        {"Descrição livre", "E"}}

    ''' <summary>
    ''' 18 names. "`ds_sub`", "`ds_conj`" and "`mun`" come at 13 to 15, and "`ds_tpos`" follows at
    ''' 16, just before "`descr`".
    ''' </summary>
    Public p7_UniSeccioAltaTensao() As String = {"`cod_id`",
        "`dist`",
        "`pac_1`",
        "`pac_2`",
        "`quant_fios_tfascon`",
        "`fases_tfascon`",
        "`ds_tsitati`",
        "`ds_tuni`",
        "`ds_tnorope`",
        "`ds_tcapelfu`",
        "`ds_tcor`",
        "`tlcd`",
        "`dat_con`",
        "`ds_sub`",
        "`ds_conj`",
        "`mun`",
        "`ds_tpos`",
        "`descr`"}
    ''' <summary>
    ''' Holds the same 18 names in the same order as p7_UniSeccioAltaTensao.
    ''' </summary>
    Public p8_UniSeccioAltaTensao() As String = {"`cod_id`",
             "`dist`",
             "`pac_1`",
             "`pac_2`",
             "`quant_fios_tfascon`",
             "`fases_tfascon`",
             "`ds_tsitati`",
             "`ds_tuni`",
             "`ds_tnorope`",
             "`ds_tcapelfu`",
             "`ds_tcor`",
             "`tlcd`",
             "`dat_con`",
             "`ds_sub`",
             "`ds_conj`",
             "`mun`",
             "`ds_tpos`",
             "`descr`"}
    '----------------
    '-- Parametros UniSeccioBaixaTensao
    '----------------
    Public p6_UniSeccioBaixaTensao(,) As String = {{"Código Identif.", "E"},
        {"Código Distr. ANEEL", "E"},
        {"Ponto Acoplam. Comum Elétrico 1", "E"},
        {"Ponto Acoplam. Comum Elétrico 2", "E"},
        {"Quantidade de Fios", "E"},
        {"Quantidade de Fases", "E"},
        {"Descrição Situação Ativação", "E"},
        {"Descrição Tipo Unidade", "E"},
        {"Descrição Posição Nor. Op.", "E"},
        {"Descrição Elo Fusível", "E"},
        {"Descrição Corrente", "E"},
        {"Unidade é Telecomandada", "E"},
        {"Data de Conexão", "E"},
        {"Descrição da posse", "E"},
        {"Código Transf. Distribuição", "E"},
        {"Nome Média Tensão", "E"},
        {"Código Transf. Subestação", "E"},
        {"Nome Subestação", "E"},
        {"Nome do Conjunto", "E"},
        {"Municipal Digital", "E"},
        {"Descrição Área Localização", "E"},
        {"Descrição livre", "E"}}

    ''' <summary>
    ''' 22 names. "`ds_tpos`" moves up to index 13, right after "`dat_con`", followed by
    ''' "`uni_tr_d`", "`ds_ctmt`" and "`uni_tr_s`". It therefore sits at a different index than in
    ''' the alta tensão list.
    ''' </summary>
    Public p7_UniSeccioBaixaTensao() As String = {"`cod_id`",
        "`dist`",
        "`pac_1`",
        "`pac_2`",
        "`quant_fios_tfascon`",
        "`fases_tfascon`",
        "`ds_tsitati`",
        "`ds_tuni`",
        "`ds_tnorope`",
        "`ds_tcapelfu`",
        "`ds_tcor`",
        "`tlcd`",
        "`dat_con`",
        "`ds_tpos`",
        "`uni_tr_d`",
        "`ds_ctmt`",
        "`uni_tr_s`",
        "`ds_sub`",
        "`ds_conj`",
        "`mun`",
        "`ds_tare`",
        "`descr`"}
    ''' <summary>
    ''' Holds the same 22 names in the same order as p7_UniSeccioBaixaTensao.
    ''' </summary>
    Public p8_UniSeccioBaixaTensao() As String = {"`cod_id`",
         "`dist`",
         "`pac_1`",
         "`pac_2`",
         "`quant_fios_tfascon`",
         "`fases_tfascon`",
         "`ds_tsitati`",
         "`ds_tuni`",
         "`ds_tnorope`",
         "`ds_tcapelfu`",
         "`ds_tcor`",
         "`tlcd`",
         "`dat_con`",
         "`ds_tpos`",
         "`uni_tr_d`",
         "`ds_ctmt`",
         "`uni_tr_s`",
         "`ds_sub`",
         "`ds_conj`",
         "`mun`",
         "`ds_tare`",
         "`descr`"}
    '----------------
    '-- Parametros UniSeccioMediaTensao
    '----------------
    Public p6_UniSeccioMediaTensao(,) As String = {{"Código Identif.", "E"},
        {"Código Distr. ANEEL", "E"},
        {"Ponto Acoplam. Comum Elétrico 1", "E"},
        {"Ponto Acoplam. Comum Elétrico 2", "E"},
        {"Quantidade de Fios", "E"},
        {"Quantidade de Fases", "E"},
        {"Descrição Situação Ativação", "E"},
        {"Descrição Tipo Unidade", "E"},
        {"Descrição Posição Nor. Op.", "E"},
        {"Descrição Elo Fusível", "E"},
        {"Descrição Corrente", "E"},
        {"Unidade é Telecomandada", "E"},
        {"Data de Conexão", "E"},
        {"Descrição da posse", "E"},
        {"Nome Média Tensão", "E"},
        {"Código Transf. Subestação", "E"},
        {"Nome Subestação", "E"},
        {"Nome do Conjunto", "E"},
        {"Municipal Digital", "E"},
        {"Descrição Área Localização", "E"},
        {"Descrição livre", "E"}}

    ''' <summary>
    ''' 21 names. This is the baixa tensão layout without "`uni_tr_d`", so "`ds_ctmt`" is index 14
    ''' and "`descr`" is index 20.
    ''' </summary>
    Public p7_UniSeccioMediaTensao() As String = {"`cod_id`",
        "`dist`",
        "`pac_1`",
        "`pac_2`",
        "`quant_fios_tfascon`",
        "`fases_tfascon`",
        "`ds_tsitati`",
        "`ds_tuni`",
        "`ds_tnorope`",
        "`ds_tcapelfu`",
        "`ds_tcor`",
        "`tlcd`",
        "`dat_con`",
        "`ds_tpos`",
        "`ds_ctmt`",
        "`uni_tr_s`",
        "`ds_sub`",
        "`ds_conj`",
        "`mun`",
        "`ds_tare`",
        "`descr`"}
    ''' <summary>
    ''' Holds the same 21 names in the same order as p7_UniSeccioMediaTensao.
    ''' </summary>
    Public p8_UniSeccioMediaTensao() As String = {"`cod_id`",
           "`dist`",
           "`pac_1`",
           "`pac_2`",
           "`quant_fios_tfascon`",
           "`fases_tfascon`",
           "`ds_tsitati`",
           "`ds_tuni`",
           "`ds_tnorope`",
           "`ds_tcapelfu`",
           "`ds_tcor`",
           "`tlcd`",
           "`dat_con`",
           "`ds_tpos`",
           "`ds_ctmt`",
           "`uni_tr_s`",
           "`ds_sub`",
           "`ds_conj`",
           "`mun`",
           "`ds_tare`",
           "`descr`"}
    '----------------
    '-- Parametros TipoTransf
    '----------------
    Public p6_TipoTransf(,) As String = {{"Código Tipo Transformador", "E"},
                                         {"Descrição", "E"}}

    ''' <summary>
    ''' Two-field lookup for the transformer type.
    ''' </summary>
    Public p7_TipoTransf() As String = {"`cod_id`",
                                        "descr"}
    ''' <summary>
    ''' Identical to p7_TipoTransf.
    ''' </summary>
    Public p8_TipoTransf() As String = {"`cod_id`",
                                        "descr"}
    '----------------
    '-- Parametros NivelAlocPerdas
    '----------------
    Public p6_NivelAlocPerdas(,) As String = {{"Código Nível de Alocação de Perdas", "E"},
                                         {"Descrição", "E"}}

    ''' <summary>
    ''' Two-field lookup for the loss allocation level.
    ''' </summary>
    Public p7_NivelAlocPerdas() As String = {"`cod_id`",
                                        "descr"}
    ''' <summary>
    ''' Identical to p7_NivelAlocPerdas.
    ''' </summary>
    Public p8_NivelAlocPerdas() As String = {"`cod_id`",
                                        "descr"}
    '----------------
    '-- Parametros TransSub
    '----------------
    Public p6_TransSub(,) As String = {{"Código Identif.", "E"},
        {"Nome da subestação", "E"},
        {"Código Barramento 1", "E"},
        {"Código Barramento 2", "E"},
        {"Código Barramento 3", "E"},
        {"Ponto Acopl. Comum Elétrico 1", "E"},
        {"Ponto Acopl. Comum Elétrico 2", "E"},
        {"Ponto Acopl. Comum Elétrico 3", "E"},
        {"Código Cadastro ANEEL", "E"},
        {"Quant. Fios Conexão Primária", "E"},
        {"Quant. Fases Conexão Primária", "E"},
        {"Quant. Fios Conexão Secundária", "E"},
        {"Quant. Fases Conexão Secundária", "E"},
        {"Quant. Fios Conexão Terciária", "E"},
        {"Quant. Fases Conexão Terciária", "E"},
        {"Descrição Situação Ativação", "E"},
        {"Descrição Tipo Unidade", "E"},
        {"Descrição Posse", "E"},
        {"Descrição Área Localização", "E"},
      {"Potência Nominal Aparente", "E"},
{"Potência Nominal Vent. Forçada 01", "E"},
{"Potência Nominal Vent. Forçada 02", "E"},      {"Percentual Perda Ferro", "E"},
        {"Percentual Perda Total", "E"},
        {"Unidade Composta de Banco de Equipamentos", "E"},
        {"Data Conexão", "E"},
       {"Nome Conjunto", "E"},
       {"Municipal Digital", "E"},
       {"Descrição Esquema Ligação", "E"},
       {"Descrição Nível Alocação Perdas", "E"},
       {"Energia Ativa no Secundário 1º período", "E"},
    {"Energia Ativa no Secundário 2º período", "E"},
    {"Energia Ativa no Secundário 3º período", "E"},
    {"Energia Ativa no Secundário 4º período", "E"},
    {"Energia Ativa no Secundário 5º período", "E"},
    {"Energia Ativa no Secundário 6º período", "E"},
    {"Energia Ativa no Secundário 7º período", "E"},
    {"Energia Ativa no Secundário 8º período", "E"},
    {"Energia Ativa no Secundário 9º período", "E"},
    {"Energia Ativa no Secundário 10º período", "E"},
    {"Energia Ativa no Secundário 11º período", "E"},
    {"Energia Ativa no Secundário 12º período", "E"},
    {"Energia Ativa no Terciário 1º período", "E"},
    {"Energia Ativa no Terciário 2º período", "E"},
    {"Energia Ativa no Terciário 3º período", "E"},
    {"Energia Ativa no Terciário 4º período", "E"},
    {"Energia Ativa no Terciário 5º período", "E"},
    {"Energia Ativa no Terciário 6º período", "E"},
    {"Energia Ativa no Terciário 7º período", "E"},
    {"Energia Ativa no Terciário 8º período", "E"},
    {"Energia Ativa no Terciário 9º período", "E"},
    {"Energia Ativa no Terciário 10º período", "E"},
    {"Energia Ativa no Terciário 11º período", "E"},
    {"Energia Ativa no Terciário 12º período", "E"},
    {"Descrição Livre", "E"}}

    ''' <summary>
    ''' 55 names. "`barr_1`" to "`barr_3`" are at indexes 2 to 4, "`pac_1`" to "`pac_3`" at 5 to 7,
    ''' and "`dist`" at 8 under "Código Cadastro ANEEL". "`enes_NN`" fills 30 to 41, "`enet_NN`"
    ''' fills 42 to 53, and "`descr`" is 54.
    ''' </summary>
    Public p7_TransSub() As String = {"`cod_id`",
                            "`ds_sub`",
                            "`barr_1`",
                            "`barr_2`",
                            "`barr_3`",
                            "`pac_1`",
                            "`pac_2`",
                            "`pac_3`",
                            "`dist`",
                            "`quant_fios_tfascon_p`",
                            "`fases_tfascon_p`",
                            "`quant_fios_tfascon_s`",
                            "`fases_tfascon_s`",
                            "`quant_fios_tfascon_t`",
                            "`fases_tfascon_t`",
                            "`ds_tsitati`",
                            "`ds_tuni`",
                            "`ds_tpos`",
                            "`ds_tare`",
                            "`pot_nom`",
                            "`pot_f01`",
                            "`pot_f02`",
                            "`per_fer`",
                            "`per_tot`",
                            "`banc`",
                            "`dat_con`",
                            "`ds_conj`",
                            "`mun`",
                            "`ds_ttranf`",
                            "`ds_talcprd`",
                            "`enes_01`",
                            "`enes_02`",
                            "`enes_03`",
                            "`enes_04`",
                            "`enes_05`",
                            "`enes_06`",
                            "`enes_07`",
                            "`enes_08`",
                            "`enes_09`",
                            "`enes_10`",
                            "`enes_11`",
                            "`enes_12`",
                            "`enet_01`",
                            "`enet_02`",
                            "`enet_03`",
                            "`enet_04`",
                            "`enet_05`",
                            "`enet_06`",
                            "`enet_07`",
                            "`enet_08`",
                            "`enet_09`",
                            "`enet_10`",
                            "`enet_11`",
                            "`enet_12`",
                            "`descr`"}
    ''' <summary>
    ''' Holds the same 55 names in the same order as p7_TransSub.
    ''' </summary>
    Public p8_TransSub() As String = {"`cod_id`",
                     "`ds_sub`",
                     "`barr_1`",
                     "`barr_2`",
                     "`barr_3`",
                     "`pac_1`",
                     "`pac_2`",
                     "`pac_3`",
                     "`dist`",
                     "`quant_fios_tfascon_p`",
                     "`fases_tfascon_p`",
                     "`quant_fios_tfascon_s`",
                     "`fases_tfascon_s`",
                     "`quant_fios_tfascon_t`",
                     "`fases_tfascon_t`",
                     "`ds_tsitati`",
                     "`ds_tuni`",
                     "`ds_tpos`",
                     "`ds_tare`",
                     "`pot_nom`",
                     "`pot_f01`",
                     "`pot_f02`",
                     "`per_fer`",
                     "`per_tot`",
                     "`banc`",
                     "`dat_con`",
                     "`ds_conj`",
                     "`mun`",
                     "`ds_ttranf`",
                     "`ds_talcprd`",
                     "`enes_01`",
                     "`enes_02`",
                     "`enes_03`",
                     "`enes_04`",
                     "`enes_05`",
                     "`enes_06`",
                     "`enes_07`",
                     "`enes_08`",
                     "`enes_09`",
                     "`enes_10`",
                     "`enes_11`",
                     "`enes_12`",
                     "`enet_01`",
                     "`enet_02`",
                     "`enet_03`",
                     "`enet_04`",
                     "`enet_05`",
                     "`enet_06`",
                     "`enet_07`",
                     "`enet_08`",
                     "`enet_09`",
                     "`enet_10`",
                     "`enet_11`",
                     "`enet_12`",
                     "`descr`"}
    '----------------
    '-- Parametros ConfCircuito
    '----------------
    Public p6_ConfCircuito(,) As String = {{"Código Configuração do Circuito", "E"},
                                         {"Descrição", "E"}}

    ''' <summary>
    ''' Two-field lookup for the circuit configuration.
    ''' </summary>
    Public p7_ConfCircuito() As String = {"`cod_id`",
                                        "descr"}
    ''' <summary>
    ''' Identical to p7_ConfCircuito.
    ''' </summary>
    Public p8_ConfCircuito() As String = {"`cod_id`",
                                        "descr"}
    '----------------
    '-- Parametros PostoTransf
    '----------------
    Public p6_PostoTransf(,) As String = {{"Código Posto de Transformação", "E"},
                                         {"Descrição", "E"}}

    ''' <summary>
    ''' Two-field lookup for the transformation post.
    ''' </summary>
    Public p7_PostoTransf() As String = {"`cod_id`",
                                        "descr"}
    ''' <summary>
    ''' Identical to p7_PostoTransf.
    ''' </summary>
    Public p8_PostoTransf() As String = {"`cod_id`",
                                        "descr"}

    ' Conjuntos das pesquisas que devolvem o id ou que não tinham conjunto
    '----------------
    '-- Parametros Base
    '----------------
    Public p6_Base(,) As String = {{"Código", "D"},
                                   {"Código Distr. ANEEL", "E"},
                                   {"Data Inicial", "C"},
                                   {"Data Final", "C"},
                                   {"Data da Extração", "C"},
                                   {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Six names, one per caption row of p6_Base, and the two are joined only by position. Index 0
    ''' is the backticked "`id`" under the caption "Código", which is the single row of p6_Base
    ''' flagged "D". Indexes 2, 3 and 4 hold dat_inc, dat_fnl and dat_ext under "Data Inicial",
    ''' "Data Final" and "Data da Extração", the three rows flagged "C". The list has no "`cod_id`"
    ''' entry, so its first entry is the internal id rather than a register code. "dist" sits at
    ''' index 1, as in most lists here, and only "`id`" carries backticks.
    ''' </summary>
    Public p7_Base() As String = {"`id`",
                                  "dist",
                                  "dat_inc",
                                  "dat_fnl",
                                  "dat_ext",
                                  "descr"}
    ''' <summary>
    ''' Holds the same six names in the same order as p7_Base. PesquisarBase passes p7_Base to
    ''' AbrirPesquisa as pCampos and this array as pCamposFiltro. Each array is built by its own
    ''' initializer, so they are distinct objects: replacing an element here, such as index 5
    ''' "descr", leaves p7_Base unchanged. A column added to one list must be added at the same
    ''' index in the other and as a row in p6_Base. Otherwise every entry after it pairs with the
    ''' wrong caption.
    ''' </summary>
    Public p8_Base() As String = {"`id`",
                                  "dist",
                                  "dat_inc",
                                  "dat_fnl",
                                  "dat_ext",
                                  "descr"}
    '----------------
    '-- Parametros BalEnergia
    '----------------
    Public p6_BalEnergia(,) As String = {{"Código", "D"},
                                         {"Código Ident.", "E"},
                                         {"Código Distr. ANEEL", "E"},
                                         {"Código Subgrupo", "E"},
                                         {"Descrição Subgrupo", "E"},
                                         {"Código Origem Energia", "E"},
                                         {"Descrição Origem Energia", "E"},
                                         {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Eight names for the eight caption rows of p6_BalEnergia. "`id`" at index 0 sits under
    ''' "Código", flagged "D", and "`cod_id`" follows at index 1 under "Código Ident.", so this set
    ''' carries both the internal id and the register code. Two code/description pairs come next:
    ''' "sub_grp" and "ds_tsubgrp" at 3 and 4, then "org_ener" and "ds_torgener" at 5 and 6. Only
    ''' the first two names are backticked. "dist" at 2 and "descr" at 7 are bare, so a literal
    ''' string comparison against "`dist`" fails here.
    ''' </summary>
    Public p7_BalEnergia() As String = {"`id`",
                                        "`cod_id`",
                                        "dist",
                                        "sub_grp",
                                        "ds_tsubgrp",
                                        "org_ener",
                                        "ds_torgener",
                                        "descr"}
    ''' <summary>
    ''' Holds the same eight names in the same order as p7_BalEnergia. UBound(p8_BalEnergia) is 7,
    ''' and p6_BalEnergia.GetLength(0) is 8, so the last caption row, "Descrição Livre", pairs with
    ''' index 7 "descr". Within this module, only PesquisarBalancoEnergia uses this field; it passes
    ''' the array for table "be" with BD_Bdgd. The field is Public and not ReadOnly, so if any code
    ''' replaced it with a shorter array, that call would send mismatched lengths from then on.
    ''' </summary>
    Public p8_BalEnergia() As String = {"`id`",
                                        "`cod_id`",
                                        "dist",
                                        "sub_grp",
                                        "ds_tsubgrp",
                                        "org_ener",
                                        "ds_torgener",
                                        "descr"}
    '----------------
    '-- Parametros EnerPassante
    '----------------
    Public p6_EnerPassante(,) As String = {{"Código", "D"},
                                           {"Código Ident.", "E"},
                                           {"Código Distr. ANEEL", "E"},
                                           {"Código Subgrupo Primário", "E"},
                                           {"Descrição Subgrupo Primário", "E"},
                                           {"Código Subgrupo Secundário", "E"},
                                           {"Descrição Subgrupo Secundário", "E"},
                                           {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Eight names, in the same eight-slot shape as p7_BalEnergia: "`id`" at 0 under the
    ''' "D"-flagged "Código", "`cod_id`" at 1 and "dist" at 2. Indexes 3 to 6 hold two subgroup
    ''' pairs that differ only by suffix. "sub_grp_pri" and "ds_tsubgrp_pri" sit under the primary
    ''' captions, and "sub_grp_sec" and "ds_tsubgrp_sec" under the secondary ones. The plain
    ''' "sub_grp" name from BalEnergia does not occur here, so a search of this list for "sub_grp"
    ''' finds nothing.
    ''' </summary>
    Public p7_EnerPassante() As String = {"`id`",
                                          "`cod_id`",
                                          "dist",
                                          "sub_grp_pri",
                                          "ds_tsubgrp_pri",
                                          "sub_grp_sec",
                                          "ds_tsubgrp_sec",
                                          "descr"}
    ''' <summary>
    ''' Holds the same eight names in the same order as p7_EnerPassante. For example, index 5
    ''' "sub_grp_sec" pairs with caption row 5, "Código Subgrupo Secundário", and index 6
    ''' "ds_tsubgrp_sec" pairs with "Descrição Subgrupo Secundário". PesquisarEnergiaPassante passes
    ''' this array as pCamposFiltro for table "ep" on BD_Bdgd. Swapping the _pri and _sec pairs
    ''' here, and not in p7 and p6, would put primary values under secondary headings.
    ''' </summary>
    Public p8_EnerPassante() As String = {"`id`",
                                          "`cod_id`",
                                          "dist",
                                          "sub_grp_pri",
                                          "ds_tsubgrp_pri",
                                          "sub_grp_sec",
                                          "ds_tsubgrp_sec",
                                          "descr"}
    '----------------
    '-- Parametros Conj
    '----------------
    Public p6_Conj(,) As String = {{"Código Conjunto", "E"},
                                   {"Código Distr. ANEEL", "E"},
                                   {"Nome Conjunto", "E"},
                                   {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Four names for the four caption rows of p6_Conj, all flagged "E". This set has no "`id`":
    ''' index 0 is "`cod_id`" under "Código Conjunto", "dist" is 1, "nom" is 2 under "Nome
    ''' Conjunto", and "descr" is 3. PesquisarConjunto1 uses this set for table "conj".
    ''' PesquisarCONJ uses the five-name ConjId set on the same table, so the two Subs show the same
    ''' rows with different column lists.
    ''' </summary>
    Public p7_Conj() As String = {"`cod_id`",
                                  "dist",
                                  "nom",
                                  "descr"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_Conj. Every index here is one lower than
    ''' in p8_ConjId: "nom" is index 2 here and index 3 there, and "descr" is 3 here and 4 there.
    ''' Both sets address "conj" on BD_Bdgd. Code that moves from PesquisarConjunto1 to
    ''' PesquisarCONJ, and reads columns by number, has to shift each number by one.
    ''' </summary>
    Public p8_Conj() As String = {"`cod_id`",
                                  "dist",
                                  "nom",
                                  "descr"}
    '----------------
    '-- Parametros ConjId
    '----------------
    Public p6_ConjId(,) As String = {{"Código", "D"},
                                     {"Código Conjunto", "E"},
                                     {"Código Distr. ANEEL", "E"},
                                     {"Nome Conjunto", "E"},
                                     {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Five names: the four of p7_Conj with "`id`" put in front at index 0, under the extra caption
    ''' "Código", which is flagged "D". The leading insertion shifts "`cod_id`" to 1, "dist" to 2,
    ''' "nom" to 3 and "descr" to 4. p6_ConjId has exactly one more row than p6_Conj, so both tables
    ''' keep one caption per name: GetLength(0) is 5 here and 4 there.
    ''' </summary>
    Public p7_ConjId() As String = {"`id`",
                                    "`cod_id`",
                                    "dist",
                                    "nom",
                                    "descr"}
    ''' <summary>
    ''' Holds the same five names in the same order as p7_ConjId. Within this module, PesquisarCONJ
    ''' is the only user, and it passes this array as pCamposFiltro for table "conj" on BD_Bdgd. The
    ''' title is "Pesquisar Conjunto", the same text that PesquisarConjunto1 uses. The dialog title
    ''' therefore does not show which of the two sets is in play; only the presence of the "Código"
    ''' column does.
    ''' </summary>
    Public p8_ConjId() As String = {"`id`",
                                    "`cod_id`",
                                    "dist",
                                    "nom",
                                    "descr"}
    '----------------
    '-- Parametros Cnae
    '----------------
    Public p6_Cnae(,) As String = {{"Código CNAE", "E"},
                                   {"Descrição", "E"},
                                   {"Situação", "E"}}

    ''' <summary>
    ''' Three names that break the cod_id/descr convention of the other lookups: "`codigo`",
    ''' "descricao" and "situacao". A search of this list for "`cod_id`" or "descr" finds nothing.
    ''' Index 2 "situacao" sits under "Situação", a third column that the two-field lookups lack.
    ''' All three caption rows of p6_Cnae are flagged "E", and only "`codigo`" is backticked.
    ''' </summary>
    Public p7_Cnae() As String = {"`codigo`",
                                  "descricao",
                                  "situacao"}
    ''' <summary>
    ''' Holds the same three names in the same order as p7_Cnae. PesquisarCnae1 passes this set with
    ''' p6_Cnae and p7_Cnae for table "cnae" on BD_Bdgd, with the title "Pesquisar CNAE".
    ''' PesquisarCnae sends the same title and table with the CnaeId set, so the two lists must stay
    ''' in their own pairs. Mixing p7_Cnae with p8_CnaeId would give arrays of length 3 and 4 in one
    ''' call.
    ''' </summary>
    Public p8_Cnae() As String = {"`codigo`",
                                  "descricao",
                                  "situacao"}
    '----------------
    '-- Parametros CnaeId
    '----------------
    Public p6_CnaeId(,) As String = {{"Código", "D"},
                                     {"Código CNAE", "E"},
                                     {"Descrição", "E"},
                                     {"Situação", "E"}}

    ''' <summary>
    ''' Four names: "`id`" at index 0 under the "D"-flagged "Código", then the three CNAE names
    ''' shifted up by one. "`codigo`" is at 1 under "Código CNAE", "descricao" at 2 and "situacao"
    ''' at 3. The captions "Código" and "Código CNAE" are distinct rows. Here "`id`" and "`codigo`"
    ''' are two separate columns, not one value shown twice.
    ''' </summary>
    Public p7_CnaeId() As String = {"`id`",
                                    "`codigo`",
                                    "descricao",
                                    "situacao"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_CnaeId. UBound here is 3 and
    ''' p6_CnaeId.GetLength(0) is 4, so every index from 0 to 3 reaches one caption, one flag and
    ''' one field. PesquisarCnae passes this array for table "cnae" on BD_Bdgd. Removing "`id`" from
    ''' this list alone would leave "descricao" at index 1 against the caption "Código CNAE".
    ''' </summary>
    Public p8_CnaeId() As String = {"`id`",
                                    "`codigo`",
                                    "descricao",
                                    "situacao"}
    '----------------
    '-- Parametros Ctat
    '----------------
    Public p6_Ctat(,) As String = {{"Código Circuito Alta Tensão", "E"},
                                   {"Nome", "E"},
                                   {"Código Tensão Fornecimento", "E"},
                                   {"Descrição Tensão", "E"},
                                   {"Código Distr. ANEEL", "E"},
                                   {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Six names for the six caption rows of p6_Ctat. Unlike most register lists, which put "dist"
    ''' at index 1, this one puts it at index 4, under "Código Distr. ANEEL". "nom" at 1 sits under
    ''' "Nome". The pair "ten_forn" and "ds_tten" at 2 and 3 sits under "Código Tensão Fornecimento"
    ''' and "Descrição Tensão". Only "`cod_id`" carries backticks.
    ''' </summary>
    Public p7_Ctat() As String = {"`cod_id`",
                                  "nom",
                                  "ten_forn",
                                  "ds_tten",
                                  "dist",
                                  "descr"}
    ''' <summary>
    ''' Holds the same six names in the same order as p7_Ctat. PesquisarCircuitoAltaTensao1 passes
    ''' this set for table "ctat" on BD_Bdgd with the title "Pesquisar Circuito de Alta Tensão".
    ''' Because "dist" sits at index 4 here, a fixed index copied from another list, where 1 means
    ''' dist, would read "nom" instead.
    ''' </summary>
    Public p8_Ctat() As String = {"`cod_id`",
                                  "nom",
                                  "ten_forn",
                                  "ds_tten",
                                  "dist",
                                  "descr"}
    '----------------
    '-- Parametros CtatId
    '----------------
    Public p6_CtatId(,) As String = {{"Código", "D"},
                                     {"Código Circuito Alta Tensão", "E"},
                                     {"Nome", "E"},
                                     {"Código Tensão Fornecimento", "E"},
                                     {"Descrição Tensão", "E"},
                                     {"Código Distr. ANEEL", "E"},
                                     {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Seven names: p7_Ctat with "`id`" put in front, under the "D"-flagged "Código". Every other
    ''' entry moves up one: "`cod_id`" is 1, "nom" is 2, "ten_forn" is 3, "ds_tten" is 4, "dist" is
    ''' 5 and "descr" is 6. p6_CtatId gains the matching "Código" row, so GetLength(0) is 7 and
    ''' agrees with this list's length.
    ''' </summary>
    Public p7_CtatId() As String = {"`id`",
                                    "`cod_id`",
                                    "nom",
                                    "ten_forn",
                                    "ds_tten",
                                    "dist",
                                    "descr"}
    ''' <summary>
    ''' Holds the same seven names in the same order as p7_CtatId. PesquisarCircuitoAltaTensao
    ''' passes it for the same table "ctat", with the same title as PesquisarCircuitoAltaTensao1.
    ''' Only the extra "`id`" column separates the two. "dist" is index 5 here and index 4 in
    ''' p8_Ctat.
    ''' </summary>
    Public p8_CtatId() As String = {"`id`",
                                    "`cod_id`",
                                    "nom",
                                    "ten_forn",
                                    "ds_tten",
                                    "dist",
                                    "descr"}
    '----------------
    '-- Parametros Subgrupo
    '----------------
    Public p6_Subgrupo(,) As String = {{"Código Subgrupo", "E"},
                                       {"Descrição", "E"}}

    ''' <summary>
    ''' Two names: "`cod_id`" under "Código Subgrupo" and a bare "descr" under "Descrição".
    ''' PesquisarSubgrupo1 uses this set on "tsubgrp". PesquisarSubgrupo searches the same table
    ''' with the padrão 1 set instead. That set adds "`id`" at index 0 and backticks "`descr`", so
    ''' "descr" is index 1 here and index 2 there.
    ''' </summary>
    Public p7_Subgrupo() As String = {"`cod_id`",
                                      "descr"}
    ''' <summary>
    ''' Holds the same two names in the same order as p7_Subgrupo. Both caption rows of p6_Subgrupo
    ''' are flagged "E", while the padrão 1 captions used on the same table by PesquisarSubgrupo
    ''' carry "D", "C" and "E". The same table therefore gets different flags depending on which of
    ''' the two Subs opens the search.
    ''' </summary>
    Public p8_Subgrupo() As String = {"`cod_id`",
                                      "descr"}
    '----------------
    '-- Parametros SegSisDist
    '----------------
    Public p6_SegSisDist(,) As String = {{"Código", "D"},
                                         {"Código Ident.", "E"},
                                         {"Ponto Notável Conec. 1", "E"},
                                         {"Ponto Notável Conec. 2", "E"},
                                         {"Código Distr. ANEEL", "E"},
                                         {"Código Média Tensão", "E"},
                                         {"Código Ident. Subestação", "E"},
                                         {"Código Conjunto", "E"},
                                         {"Código Fases Conexão", "E"},
                                         {"Código Segmento Condutor", "E"},
                                         {"Comprimento (m)", "D"},
                                         {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Twelve names for the twelve caption rows of p6_SegSisDist. Two rows are flagged "D": index 0
    ''' "`id`" under "Código" and index 10 "comp" under "Comprimento (m)". "pn_con_1" and "pn_con_2"
    ''' at 2 and 3 are the two connection points. Indexes 5 to 9 hold "ctmt", "sub", "conj",
    ''' "fas_con" and "tip_cnd" as bare codes with no ds_ partners, unlike p7_Ramalligacao, where
    ''' "ctmt" is followed by "ds_ctmt".
    ''' </summary>
    Public p7_SegSisDist() As String = {"`id`",
                                        "`cod_id`",
                                        "pn_con_1",
                                        "pn_con_2",
                                        "dist",
                                        "ctmt",
                                        "sub",
                                        "conj",
                                        "fas_con",
                                        "tip_cnd",
                                        "comp",
                                        "descr"}
    ''' <summary>
    ''' Holds the same twelve names in the same order as p7_SegSisDist. PesquisarSSDBT,
    ''' PesquisarSSDMT and PesquisarSSDAT all pass this one set, for tables "ssdbt", "ssdmt" and
    ''' "ssdat". Any edit to p6, p7 or p8 of SegSisDist therefore changes the columns of all three
    ''' searches at once. Giving one table its own layout needs a separate set of arrays.
    ''' </summary>
    Public p8_SegSisDist() As String = {"`id`",
                                        "`cod_id`",
                                        "pn_con_1",
                                        "pn_con_2",
                                        "dist",
                                        "ctmt",
                                        "sub",
                                        "conj",
                                        "fas_con",
                                        "tip_cnd",
                                        "comp",
                                        "descr"}
    '----------------
    '-- Parametros UniGeradora
    '----------------
    Public p6_UniGeradora(,) As String = {{"Código", "D"},
                                          {"Código Ident.", "E"},
                                          {"Ponto Notável Conec.", "E"},
                                          {"Código Distr. ANEEL", "E"},
                                          {"Ponto Acopl. Comum", "E"},
                                          {"Código CEG", "E"},
                                          {"Código Ident. Subestação", "E"},
                                          {"Nome Subestação", "E"},
                                          {"Código Conjunto", "E"},
                                          {"Nome Conjunto", "E"},
                                          {"Código CNAE", "E"},
                                          {"Código Fases Conexão", "E"},
                                          {"Código Grupo Tensão", "E"},
                                          {"Código Tensão Fornecimento", "E"},
                                          {"Código Situação Ativação", "E"},
                                          {"Potência Instalada (kW)", "D"},
                                          {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Seventeen names for the seventeen caption rows of p6_UniGeradora. Index 2 is "pn_con_1",
    ''' with a numeric suffix, even though the caption "Ponto Notável Conec." has none and no
    ''' "pn_con_2" follows. "sub"/"ds_sub" at 6 and 7 and "conj"/"ds_conj" at 8 and 9 are code/name
    ''' pairs. "cnae", "fas_con", "gru_ten", "ten_forn" and "sit_ativ" at 10 to 14 stand alone.
    ''' "pot_inst" at 15 is flagged "D", as is "`id`" at 0.
    ''' </summary>
    Public p7_UniGeradora() As String = {"`id`",
                                         "`cod_id`",
                                         "pn_con_1",
                                         "dist",
                                         "pac",
                                         "ceg",
                                         "sub",
                                         "ds_sub",
                                         "conj",
                                         "ds_conj",
                                         "cnae",
                                         "fas_con",
                                         "gru_ten",
                                         "ten_forn",
                                         "sit_ativ",
                                         "pot_inst",
                                         "descr"}
    ''' <summary>
    ''' Holds the same seventeen names in the same order as p7_UniGeradora. PesquisarUGBT,
    ''' PesquisarUGMT and PesquisarUGAT share this set for tables "ugbt", "ugmt" and "ugat". One
    ''' edit here reshapes all three searches. UBound is 16, so "descr" is index 16 and "pot_inst"
    ''' index 15.
    ''' </summary>
    Public p8_UniGeradora() As String = {"`id`",
                                         "`cod_id`",
                                         "pn_con_1",
                                         "dist",
                                         "pac",
                                         "ceg",
                                         "sub",
                                         "ds_sub",
                                         "conj",
                                         "ds_conj",
                                         "cnae",
                                         "fas_con",
                                         "gru_ten",
                                         "ten_forn",
                                         "sit_ativ",
                                         "pot_inst",
                                         "descr"}
    '----------------
    '-- Parametros PontoNotId
    '----------------
    Public p6_PontoNotId(,) As String = {{"Código", "D"},
                                         {"Código Ident.", "E"},
                                         {"Código Distrib. ANEEL", "E"},
                                         {"Código Tipo Ponto Notável", "E"},
                                         {"Descrição Tipo Ponto Notável", "E"},
                                         {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Six names. After "`id`" at index 0, the next four are the first four entries of p7_PontoNot,
    ''' in the same order: "`cod_id`", "dist", "tip_pn" and "ds_tponnot". Each sits one index higher
    ''' here; for example, "tip_pn" is 3 here and 2 in p7_PontoNot. "descr" is index 5 here and 35
    ''' there. Everything from "pos" to "ds_tsitcont" in the longer list is absent.
    ''' </summary>
    Public p7_PontoNotId() As String = {"`id`",
                                        "`cod_id`",
                                        "dist",
                                        "tip_pn",
                                        "ds_tponnot",
                                        "descr"}
    ''' <summary>
    ''' Holds the same six names in the same order as p7_PontoNotId. PesquisarPONNOT passes it for
    ''' table "ponnot" with the title "Pesquisar Ponto Notável". PesquisarPontoNotavel uses the same
    ''' table and title with the 36-name set. The caption "Código Distrib. ANEEL" at row 2 matches
    ''' the one in p6_PontoNot, so the shared columns read the same in both searches.
    ''' </summary>
    Public p8_PontoNotId() As String = {"`id`",
                                        "`cod_id`",
                                        "dist",
                                        "tip_pn",
                                        "ds_tponnot",
                                        "descr"}
    '----------------
    '-- Parametros MedTensaoId
    '----------------
    Public p6_MedTensaoId(,) As String = {{"Código", "D"},
                                          {"Código Média Tensão", "E"},
                                          {"Nome Média Tensão", "E"},
                                          {"Código Ident. Subestação", "E"},
                                          {"Nome Subestação", "E"},
                                          {"Código Distr. ANEEL", "E"},
                                          {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Seven names. Only "`id`" and "`cod_id`" are backticked, while p7_MedTensao backticks every
    ''' entry, so "nom" here and "`nom`" there are different strings. "sub" at index 3 under "Código
    ''' Ident. Subestação" does not occur in the 58-name list, which has "`barr`" and "`ds_sub`"
    ''' instead. "dist" is index 5 here and "`dist`" is index 9 there.
    ''' </summary>
    Public p7_MedTensaoId() As String = {"`id`",
                                         "`cod_id`",
                                         "nom",
                                         "sub",
                                         "ds_sub",
                                         "dist",
                                         "descr"}
    ''' <summary>
    ''' Holds the same seven names in the same order as p7_MedTensaoId. PesquisarCTMT passes it for
    ''' table "ctmt" with the title "Pesquisar Circuito de Média Tensão". PesquisarMediaTensao uses
    ''' the same table and title with the 58-name set. A caller can tell the two apart by column
    ''' count, 7 against 58, but not by the title.
    ''' </summary>
    Public p8_MedTensaoId() As String = {"`id`",
                                         "`cod_id`",
                                         "nom",
                                         "sub",
                                         "ds_sub",
                                         "dist",
                                         "descr"}
    '----------------
    '-- Parametros SubId
    '----------------
    Public p6_SubId(,) As String = {{"Código", "D"},
                                    {"Código Ident.", "E"},
                                    {"Nome da Subestação", "E"},
                                    {"Código ANEEL", "E"},
                                    {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Five names. "nom" at index 2 comes before "dist" at index 3, the reverse of p7_sub, where
    ''' "dist" is 1 and "nom" is 4. The pos/ds_tpos pair of the longer list is absent. Caption row 3
    ''' reads "Código ANEEL" and pairs with "dist". Row 0, "Código", flagged "D", pairs with "`id`".
    ''' </summary>
    Public p7_SubId() As String = {"`id`",
                                   "`cod_id`",
                                   "nom",
                                   "dist",
                                   "descr"}
    ''' <summary>
    ''' Holds the same five names in the same order as p7_SubId. PesquisarSUB passes it for table
    ''' "sub" on BD_Bdgd with the title "Pesquisar Subestação", the same title PesquisarSubestacao
    ''' shows with the six-name sub set. An index taken from one set and used in the other lands on
    ''' a different field: index 2 is "nom" here and "pos" there.
    ''' </summary>
    Public p8_SubId() As String = {"`id`",
                                   "`cod_id`",
                                   "nom",
                                   "dist",
                                   "descr"}
    '----------------
    '-- Parametros TransDistId
    '----------------
    Public p6_TransDistId(,) As String = {{"Código", "D"},
                                          {"Código Transf. de Distribuição", "E"},
                                          {"Código Distr. ANEEL", "E"},
                                          {"Código Ident. Subestação", "E"},
                                          {"Nome Subestação", "E"},
                                          {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Six names: "`id`", "`cod_id`", "dist", "sub", "ds_sub", "descr". The 33-name p7_TransDist
    ''' has neither "dist" nor "sub", and it puts a backticked "`ds_sub`" at index 26. Here "ds_sub"
    ''' is bare and sits at 4, under "Nome Subestação". Caption row 1, "Código Transf. de
    ''' Distribuição", pairs with "`cod_id`".
    ''' </summary>
    Public p7_TransDistId() As String = {"`id`",
                                         "`cod_id`",
                                         "dist",
                                         "sub",
                                         "ds_sub",
                                         "descr"}
    ''' <summary>
    ''' Holds the same six names in the same order as p7_TransDistId. PesquisarUNTRD passes it for
    ''' table "untrd" on BD_Bdgd. PesquisarTransformadoraDistribuicao searches the same table with
    ''' the same title using the 33-name set. UBound is 5 here, and p6_TransDistId.GetLength(0) is
    ''' 6, which keeps one caption per name.
    ''' </summary>
    Public p8_TransDistId() As String = {"`id`",
                                         "`cod_id`",
                                         "dist",
                                         "sub",
                                         "ds_sub",
                                         "descr"}
    '----------------
    '-- Parametros TransSubId
    '----------------
    Public p6_TransSubId(,) As String = {{"Código", "D"},
                                         {"Código Transf. de Subestação", "E"},
                                         {"Código Ident. Subestação", "E"},
                                         {"Nome Subestação", "E"},
                                         {"Código Distr. ANEEL", "E"},
                                         {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Six names in the order "`id`", "`cod_id`", "sub", "ds_sub", "dist", "descr". "dist" is at
    ''' index 4, two places later than in p7_TransDistId, even though both lists are six long and
    ''' begin and end alike. Code that shares a column index between the two Id sets reads "sub" or
    ''' "dist" in the wrong place. Caption row 4 here reads "Código Distr. ANEEL".
    ''' </summary>
    Public p7_TransSubId() As String = {"`id`",
                                        "`cod_id`",
                                        "sub",
                                        "ds_sub",
                                        "dist",
                                        "descr"}
    ''' <summary>
    ''' Holds the same six names in the same order as p7_TransSubId. PesquisarUNTRS passes it for
    ''' table "untrs". PesquisarTransformadoraSubestacao uses the same table and title with the
    ''' 55-name set, where "`dist`" is at index 8 and no "sub" entry exists. Keeping this list and
    ''' p7_TransSubId in step is what keeps "dist" under "Código Distr. ANEEL".
    ''' </summary>
    Public p8_TransSubId() As String = {"`id`",
                                        "`cod_id`",
                                        "sub",
                                        "ds_sub",
                                        "dist",
                                        "descr"}
    '----------------
    '-- Parametros SegCondutorId
    '----------------
    Public p6_SegCondutorId(,) As String = {{"Código", "D"},
                                            {"Código Segmento Condutor", "E"},
                                            {"Código Distr. ANEEL", "E"},
                                            {"Código Geometria Cabo", "E"},
                                            {"Descrição Geometria Cabo", "E"},
                                            {"Código Formação Cabo", "E"},
                                            {"Descrição Formação Cabo", "E"},
                                            {"Descrição Livre", "E"}}

    ''' <summary>
    ''' Eight names. After "`id`", the next seven are the first seven entries of p7_SegCondutor,
    ''' without their backticks except on "`cod_id`". For example, "geom_cab" here corresponds to
    ''' "`geom_cab`" there, and the two strings are not equal. "ds_tcabogeom" is index 4 here and 3
    ''' there, and "ds_tcabofor" is 6 here and 5 there.
    ''' </summary>
    Public p7_SegCondutorId() As String = {"`id`",
                                           "`cod_id`",
                                           "dist",
                                           "geom_cab",
                                           "ds_tcabogeom",
                                           "form_cab",
                                           "ds_tcabofor",
                                           "descr"}
    ''' <summary>
    ''' Holds the same eight names in the same order as p7_SegCondutorId. PesquisarSEGCON passes it
    ''' for table "segcon" on BD_Bdgd with the title "Pesquisar Segmento Condutor", which
    ''' PesquisarSegmentoCondutor also shows with the 53-name set. Only index 0 "`id`", flagged "D"
    ''' under "Código", marks this as the id-returning variant.
    ''' </summary>
    Public p8_SegCondutorId() As String = {"`id`",
                                           "`cod_id`",
                                           "dist",
                                           "geom_cab",
                                           "ds_tcabogeom",
                                           "form_cab",
                                           "ds_tcabofor",
                                           "descr"}

#End Region

#Region "Tabelas DDA"

    '----------------
    ' Padrão 1 - Seletor Codigo, Aneel e Descrição
    '----------------
    Public p6_dda_colunas_padrao_1(,) As String = {{"Código", "D"},
                                                   {"Aneel", "C"},
                                                   {"Descrição", "E"}}

    ''' <summary>
    ''' Padrão 1 has three columns in a fixed order: the internal "`id`", then "`cod_id`" under the
    ''' caption "Aneel", then "`descr`". The flags in p6_dda_colunas_padrao_1 are "D", "C" and "E",
    ''' so Código, Aneel and Descrição each take a different flag. Unlike most register tables
    ''' above, every name in the DDA lists carries backticks, and each list starts with "`id`"
    ''' rather than "`cod_id`".
    ''' </summary>
    Public p7_dda_colunas_padrao_1() As String = {"`id`",
                                                  "`cod_id`",
                                                  "`descr`"}
    ''' <summary>
    ''' Holds the same three names in the same order as p7_dda_colunas_padrao_1. The two lists must
    ''' keep the same order, because a column is identified by its position in both.
    ''' </summary>
    Public p8_dda_colunas_padrao_1() As String = {"`id`",
                                                  "`cod_id`",
                                                  "`descr`"}
    '----------------
    '-- Parametros tclaten
    '----------------
    Public p6_dda_colunas_tclaten(,) As String = {{"Código", "D"},
                                                  {"Aneel", "C"},
                                                  {"Tensão", "D"},
                                                  {"Descrição", "E"}}

    ''' <summary>
    ''' tclaten adds "`ten`" at index 2, between "`cod_id`" and "`descr`", so "`descr`" moves to
    ''' index 3. The matching caption row "Tensão" carries flag "D".
    ''' </summary>
    Public p7_dda_colunas_tclaten() As String = {"`id`",
                                                  "`cod_id`",
                                                  "`ten`",
                                                  "`descr`"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_dda_colunas_tclaten.
    ''' </summary>
    Public p8_dda_colunas_tclaten() As String = {"`id`",
                                                 "`cod_id`",
                                                  "`ten`",
                                                  "`descr`"}
    '----------------
    '-- Parametros tcor
    '----------------
    Public p6_dda_colunas_tcor(,) As String = {{"Código", "D"},
                                               {"Aneel", "C"},
                                               {"Corrente (A)", "D"},
                                               {"Descrição", "E"}}

    ''' <summary>
    ''' "`cor`" at index 2 sits under "Corrente (A)", which has flag "D". The COEDIS lists spell
    ''' this field "`corr`" or "`corr_tcor`", so the names are not interchangeable between the two
    ''' sets.
    ''' </summary>
    Public p7_dda_colunas_tcor() As String = {"`id`",
                                               "`cod_id`",
                                               "`cor`",
                                               "`descr`"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_dda_colunas_tcor.
    ''' </summary>
    Public p8_dda_colunas_tcor() As String = {"`id`",
                                              "`cod_id`",
                                               "`cor`",
                                               "`descr`"}
    '----------------
    '-- Parametros testalt
    '----------------
    Public p6_dda_colunas_testalt(,) As String = {{"Código", "D"},
                                               {"Aneel", "C"},
                                               {"Altura", "D"},
                                               {"Descrição", "E"}}

    ''' <summary>
    ''' "`alt`" at index 2 sits under "Altura", flagged "D", while the same column in p6_AltEst is
    ''' flagged "E".
    ''' </summary>
    Public p7_dda_colunas_testalt() As String = {"`id`",
                                              "`cod_id`",
                                               "`alt`",
                                               "`descr`"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_dda_colunas_testalt.
    ''' </summary>
    Public p8_dda_colunas_testalt() As String = {"`id`",
                                                 "`cod_id`",
                                               "`alt`",
                                               "`descr`"}
    '----------------
    '-- Parametros testesf
    '----------------
    Public p6_dda_colunas_testesf(,) As String = {{"Código", "D"},
                                               {"Aneel", "C"},
                                               {"Esforço", "D"},
                                               {"Descrição", "E"}}

    ''' <summary>
    ''' "`esf`" at index 2 sits under "Esforço", flagged "D". Index 0 "`id`" is a separate column
    ''' from "`cod_id`".
    ''' </summary>
    Public p7_dda_colunas_testesf() As String = {"`id`",
                                              "`cod_id`",
                                               "`esf`",
                                               "`descr`"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_dda_colunas_testesf.
    ''' </summary>
    Public p8_dda_colunas_testesf() As String = {"`id`",
                                                  "`cod_id`",
                                               "`esf`",
                                               "`descr`"}
    '----------------
    '-- Parametros tfascon
    '----------------
    Public p6_dda_colunas_tfascon(,) As String = {{"Código", "D"},
                                                {"Aneel", "C"},
                                                {"Qtd.Fios", "D"},
                                                {"Qtd.Fases", "D"},
                                               {"Descrição", "E"}}

    ''' <summary>
    ''' Five columns, two of them values: "`quant_fios`" at 2 and "`fases`" at 3, leaving "`descr`"
    ''' at index 4. p6_dda_colunas_tfascon.GetLength(0) is 5 and UBound of this list is 4.
    ''' </summary>
    Public p7_dda_colunas_tfascon() As String = {"`id`",
                                                 "`cod_id`",
                                               "`quant_fios`",
                                               "`fases`",
                                               "`descr`"}
    ''' <summary>
    ''' Holds the same five names in the same order as p7_dda_colunas_tfascon.
    ''' </summary>
    Public p8_dda_colunas_tfascon() As String = {"`id`",
                                                  "`cod_id`",
                                                "`quant_fios`",
                                               "`fases`",
                                               "`descr`"}
    '----------------
    '-- Parametros tpotaprt
    '----------------
    Public p6_dda_colunas_tpotaprt(,) As String = {{"Código", "D"},
                                               {"Aneel", "C"},
                                               {"Potência (kVA)", "D"},
                                               {"Descrição", "E"}}

    ''' <summary>
    ''' "`pot`" at index 2 sits under "Potência (kVA)". The tpotrtv set below uses the very same
    ''' field name.
    ''' </summary>
    Public p7_dda_colunas_tpotaprt() As String = {"`id`",
                                                    "`cod_id`",
                                               "`pot`",
                                               "`descr`"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_dda_colunas_tpotaprt.
    ''' </summary>
    Public p8_dda_colunas_tpotaprt() As String = {"`id`",
                                                "`cod_id`",
                                               "`pot`",
                                               "`descr`"}
    '----------------
    '-- Parametros tpotrtv
    '----------------
    Public p6_dda_colunas_tpotrtv(,) As String = {{"Código", "D"},
                                               {"Aneel", "C"},
                                               {"Potência (kVAr)", "D"},
                                               {"Descrição", "E"}}

    ''' <summary>
    ''' The field list is identical to the tpotaprt set; only the caption "Potência (kVAr)" in
    ''' p6_dda_colunas_tpotrtv differs.
    ''' </summary>
    Public p7_dda_colunas_tpotrtv() As String = {"`id`",
                                                 "`cod_id`",
                                               "`pot`",
                                               "`descr`"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_dda_colunas_tpotrtv.
    ''' </summary>
    Public p8_dda_colunas_tpotrtv() As String = {"`id`",
                                                "`cod_id`",
                                               "`pot`",
                                               "`descr`"}
    '----------------
    '-- Parametros tten
    '----------------
    Public p6_dda_colunas_tten(,) As String = {{"Código", "D"},
                                               {"Aneel", "C"},
                                               {"Tensão", "D"},
                                               {"Descrição", "E"}}

    ''' <summary>
    ''' "`ten`" at index 2, with the caption "Tensão" flagged "D". This is the same field name and
    ''' caption as the tclaten set.
    ''' </summary>
    Public p7_dda_colunas_tten() As String = {"`id`",
                                              "`cod_id`",
                                               "`ten`",
                                               "`descr`"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_dda_colunas_tten.
    ''' </summary>
    Public p8_dda_colunas_tten() As String = {"`id`",
                                               "`cod_id`",
                                                "`ten`",
                                           "`descr`"}
    '----------------
    '-- Parametros tuni
    '----------------
    Public p6_dda_colunas_tuni(,) As String = {{"Código", "D"},
                                               {"Aneel", "C"},
                                               {"Unidade", "D"},
                                               {"Descrição", "E"}}

    ''' <summary>
    ''' "`unidade`" at index 2 is the value column, the same name the TipoUnid list uses at index 1.
    ''' </summary>
    Public p7_dda_colunas_tuni() As String = {"`id`",
                                              "`cod_id`",
                                               "`unidade`",
                                               "`descr`"}
    ''' <summary>
    ''' Holds the same four names in the same order as p7_dda_colunas_tuni.
    ''' </summary>
    Public p8_dda_colunas_tuni() As String = {"`id`",
                                               "`cod_id`",
                                               "`unidade`",
                                               "`descr`"}

#End Region
#Region "Modulos da Pesquisa"

    '-- Abre a janela de pesquisa e entrega ao formulario de origem o primeiro campo da linha escolhida
    Private Sub AbrirPesquisa(pFormOrigem As Form, pMetodoOrigem As String, pTitulo As String, pBanco As String, pTabela As String, pCriterioOpcional As String, pTitulos(,) As String, pCampos() As String, pCamposFiltro() As String)
        ' Every search in this module passes through here. The nine arguments go unchanged into a
        ' new frmPesquisa: title, database, table name, optional criterion, the caption table and
        ' the two field lists. Arrays are reference types, so the constructor receives references
        ' to the module's shared arrays, not copies. The Using block calls Dispose on frm when the
        ' block exits, whether the dialog ended with OK or Cancel or the callback below threw.
        Using frm As New frmPesquisa(pTitulo, pBanco, pTabela, pCriterioOpcional, pTitulos, pCampos, pCamposFiltro)
            ' ShowDialog(pFormOrigem) shows the search modally, owned by the calling form, and
            ' returns only when it closes. Any result other than DialogResult.OK skips the
            ' callback, so the caller gets no call at all on cancel. On OK, CallByName binds late:
            ' it looks up the method named by the string pMetodoOrigem on pFormOrigem at run time
            ' and passes frm.Valor as its single argument. Valor is read before End Using disposes
            ' frm. A misspelt name, or a method that does not take one argument, compiles cleanly
            ' and fails only when OK is pressed.
            If frm.ShowDialog(pFormOrigem) = DialogResult.OK Then CallByName(pFormOrigem, pMetodoOrigem, CallType.Method, frm.Valor)
        End Using
    End Sub

#Region "ESTRUTURA PADRAO 1"

    '(padrao 1) =================================================================================
    '   Tabelas desse grupo DEVEM POSSUIR apenas SELECTOR codigo/aneel e DESCRIÇÃO
    '============================================================================================
    Public Sub Pesquisar_DDA_Tabela_Padrao_1(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        ' The title falls back to "Pesquisar " & pTabela when pTituloPesquisa is empty. VB treats
        ' Nothing as equal to "", so a Nothing title also falls back: pTabela "tare" with no title
        ' gives "Pesquisar tare". The database is always Integracao.BD_Dda_Nss, and the three
        ' padrão 1 arrays go with whatever table name arrives. pCriterioOpcional passes through
        ' unchanged, defaulting to "".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, If(pTituloPesquisa <> "", pTituloPesquisa, "Pesquisar " & pTabela), Integracao.BD_Dda_Nss, pTabela, pCriterioOpcional, p6_dda_colunas_padrao_1, p7_dda_colunas_padrao_1, p8_dda_colunas_padrao_1)
    End Sub

    '-- Metodos Oficiais Tabela DDA que usam o Padrao 1
    '---------------------------------------------------
    Public Sub Pesquisar_DDA_Tabela_tclaten(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
    End Sub
    ''' <summary>
    ''' This Sub has the same parameter list as Pesquisar_DDA_Tabela_Padrao_1. The Optional defaults
    ''' are "" for both strings and Nothing for pParametroOpcional. They are compiled into each call
    ''' site, so a caller built against an older default keeps passing the old value until it is
    ''' rebuilt. The arrays named for this table are p6/p7/p8_dda_colunas_tcor, which add a "`cor`"
    ''' column to the padrão 1 set.
    ''' </summary>
    Public Sub Pesquisar_DDA_Tabela_tcor(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
    End Sub
    ''' <summary>
    ''' pParametroOpcional is typed Object and defaults to Nothing. Any argument is accepted, and a
    ''' value type is boxed on the way in, so code reading it has to test for Nothing and cast
    ''' before use. The arrays named for this table, *_dda_colunas_testalt, carry "`alt`" at index
    ''' 2.
    ''' </summary>
    Public Sub Pesquisar_DDA_Tabela_testalt(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
    End Sub
    ''' <summary>
    ''' This is the same signature as the other DDA entry points, so the Sub a call reaches is
    ''' chosen only by its name. A call written against Pesquisar_DDA_Tabela_testesf is bound at
    ''' compile time, and renaming the Sub means updating every caller. The arrays named for this
    ''' table put "`esf`" at index 2.
    ''' </summary>
    Public Sub Pesquisar_DDA_Tabela_testesf(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
    End Sub
    ''' <summary>
    ''' The arrays named for this table, *_dda_colunas_tfascon, are the only DDA set with two value
    ''' columns, "`quant_fios`" and "`fases`". That makes them five columns wide instead of four, so
    ''' "`descr`" sits at index 4 there.
    ''' </summary>
    Public Sub Pesquisar_DDA_Tabela_tfascon(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
    End Sub
    ''' <summary>
    ''' pTabela is passed as a separate string even though the Sub name already carries the table
    ''' suffix, so the two can be given different values at a call. The arrays named for this suffix
    ''' hold "`pot`" under the caption "Potência (kVA)".
    ''' </summary>
    Public Sub Pesquisar_DDA_Tabela_tpotaprt(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
    End Sub
    ''' <summary>
    ''' The arrays named for this suffix also use the field name "`pot`", exactly like tpotaprt.
    ''' Only the caption "Potência (kVAr)" distinguishes the two, so the field name alone cannot
    ''' tell which table a row came from.
    ''' </summary>
    Public Sub Pesquisar_DDA_Tabela_tpotrtv(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
    End Sub
    ''' <summary>
    ''' pFormOrigem is a reference type passed ByVal, so the Sub receives the same Form object the
    ''' caller holds. The arrays named for this suffix carry "`ten`", the same field name the
    ''' tclaten set uses.
    ''' </summary>
    Public Sub Pesquisar_DDA_Tabela_tten(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
        ' This call has the same form as the padrão 1 call, but with the four-column tten arrays,
        ' whose extra "`ten`" column is index 2. The title fallback behaves the same way.
        ' PesquisarAuxiliares, the caller shown in this module, passes "Pesquisar Tensão"
        ' explicitly, so the fallback is not reached from there. pTabela is not checked against
        ' "tten", so these four columns go with whatever table name the caller supplies.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, If(pTituloPesquisa <> "", pTituloPesquisa, "Pesquisar " & pTabela), Integracao.BD_Dda_Nss, pTabela, pCriterioOpcional, p6_dda_colunas_tten, p7_dda_colunas_tten, p8_dda_colunas_tten)
    End Sub
    ''' <summary>
    ''' pTituloPesquisa defaults to "" when a caller leaves it out. The arrays named for this suffix
    ''' hold "`unidade`" at index 2 under the caption "Unidade", which carries flag "D".
    ''' </summary>
    Public Sub Pesquisar_DDA_Tabela_tuni(pFormOrigem As Form, ByVal pMetodoOrigem As String, ByVal pTabela As String, Optional pCriterioOpcional As String = "", Optional pTituloPesquisa As String = "", Optional pParametroOpcional As Object = Nothing)
    End Sub

#End Region

#Region "MODULOS DO COEDIS"
    '-- PESQUISAR POSTO TRANSFORMACAO
    '--------------------------------
    Public Sub PesquisarPostoTransformacao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tpostotran" on BD_Dda_Nss with the two-field
        ' PostoTransf set, "`cod_id`" then "descr". pCriterioOpcional passes through unchanged and
        ' defaults to "". The code table's name matches the suffix of "`ds_tpostotran`", which
        ' sits at index 20 of p7_TransDist, under "Descrição Posto Transformação".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Posto de Transformação", Integracao.BD_Dda_Nss, "tpostotran", pCriterioOpcional, p6_PostoTransf, p7_PostoTransf, p8_PostoTransf)
    End Sub

    '-- PESQUISAR CONFIGURACAO CIRCUITO
    '----------------------------------
    Public Sub PesquisarConfiguracaoCircuito(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tconfig" on BD_Dda_Nss with the two-field ConfCircuito
        ' set. The name matches the suffix of "`ds_tconfig`", index 19 of p7_TransDist, under
        ' "Descrição Configuração Circuito". Both caption rows of p6_ConfCircuito are flagged "E".
        ' Only the optional criterion varies between calls.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Configuração do Circuito", Integracao.BD_Dda_Nss, "tconfig", pCriterioOpcional, p6_ConfCircuito, p7_ConfCircuito, p8_ConfCircuito)
    End Sub

    '-- PESQUISAR NIVEL ALOCACAO PERDAS
    '----------------------------------
    Public Sub PesquisarNivelAlocacaoPerdas(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "talcprd" on BD_Dda_Nss with the two-field
        ' NivelAlocPerdas set. The matching description field "`ds_talcprd`" appears at index 29
        ' of p7_TransSub, under "Descrição Nível Alocação Perdas". pCriterioOpcional defaults to
        ' "" and passes through unchanged.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Nível de Alocação de Perdas", Integracao.BD_Dda_Nss, "talcprd", pCriterioOpcional, p6_NivelAlocPerdas, p7_NivelAlocPerdas, p8_NivelAlocPerdas)
    End Sub

    '-- PESQUISAR TIPO TRANSFORMADOR
    '-------------------------------
    Public Sub PesquisarTipoTransformador(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "ttranf" on BD_Dda_Nss with the two-field TipoTransf
        ' set. The suffix matches "`ds_ttranf`", which is index 30 in p7_TransDist and index 28 in
        ' p7_TransSub. In both cases it sits under a "Descrição Esquema Ligação" caption, not a
        ' transformer-type one.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Transformador", Integracao.BD_Dda_Nss, "ttranf", pCriterioOpcional, p6_TipoTransf, p7_TipoTransf, p8_TipoTransf)
    End Sub

    '-- PESQUISAR SECCIONADOR MEDIA TENSAO
    '-------------------------------------
    Public Sub PesquisarSeccioMediaTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "unsemt" on BD_Bdgd, not BD_Dda_Nss, with the 21-name
        ' UniSeccioMediaTensao set. p6_UniSeccioMediaTensao also has 21 rows, all flagged "E".
        ' Compared with the baixa tensão set, the missing "`uni_tr_d`" shifts "`ds_ctmt`" and
        ' everything after it down by one index.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Seccionadora de Média Tensão", Integracao.BD_Bdgd, "unsemt", pCriterioOpcional, p6_UniSeccioMediaTensao, p7_UniSeccioMediaTensao, p8_UniSeccioMediaTensao)
    End Sub

    '-- PESQUISAR SECCIONADOR BAIXA TENSAO
    '----------------------------------------
    Public Sub PesquisarSeccioBaixaTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "unsebt" on BD_Bdgd with the 22-name UniSeccioBaixaTensao set,
        ' the widest of the three seccionadora sets. "`uni_tr_d`" at index 14 sits under "Código
        ' Transf. Distribuição". Neither the média nor the alta tensão set has that column. The
        ' title differs from the média tensão search only in its last two words.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Seccionadora de Baixa Tensão", Integracao.BD_Bdgd, "unsebt", pCriterioOpcional, p6_UniSeccioBaixaTensao, p7_UniSeccioBaixaTensao, p8_UniSeccioBaixaTensao)
    End Sub

    '-- PESQUISAR SECCIONADOR ALTA TENSAO
    '----------------------------------------
    Public Sub PesquisarSeccioAltaTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "unseat" on BD_Bdgd with the 18-name UniSeccioAltaTensao set.
        ' That set has no "`ds_ctmt`", "`uni_tr_s`" or "`ds_tare`", which is why it is four
        ' shorter than the baixa tensão set. The caption tables of the three seccionadora searches
        ' share their first 13 rows, so indexes 0 to 12 mean the same field in all three.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Seccionadora de Alta Tensão", Integracao.BD_Bdgd, "unseat", pCriterioOpcional, p6_UniSeccioAltaTensao, p7_UniSeccioAltaTensao, p8_UniSeccioAltaTensao)
    End Sub

    '-- PESQUISAR POSICAO NORMAL DE OPERACAO
    '----------------------------------------
    Public Sub PesquisarPosicaoNormalOperacao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tnorope" on BD_Dda_Nss with the two-field PosNorOper
        ' set. The three seccionadora sets above carry the matching description "`ds_tnorope`" at
        ' index 8, under "Descrição Posição Nor. Op.". This lookup returns the "`cod_id`" and
        ' "descr" pair of that table.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Posição Normal de Operação", Integracao.BD_Dda_Nss, "tnorope", pCriterioOpcional, p6_PosNorOper, p7_PosNorOper, p8_PosNorOper)
    End Sub

    '-- PESQUISAR UNIDADE CONSUMIDOR MEDIA TENSAO
    '--------------------------------------------
    Public Sub PesquisarUniConsumMediaTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ucmt" on BD_Bdgd with the 54-name UniConsumMediaTensao set.
        ' Every caption row of p6_UniConsumMediaTensao is flagged "E", including the monthly
        ' demand and energy blocks at 26 to 49. In p6_PerNTec, by contrast, the monthly MWh values
        ' are flagged "D". The title says Média Tensão, which tells it apart from the baixa and
        ' alta searches.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Consumidora de Média Tensão", Integracao.BD_Bdgd, "ucmt", pCriterioOpcional, p6_UniConsumMediaTensao, p7_UniConsumMediaTensao, p8_UniConsumMediaTensao)
    End Sub

    '-- PESQUISAR UNIDADE CONSUMIDOR BAIXA TENSAO
    '--------------------------------------------
    Public Sub PesquisarUniConsumBaixaTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ucbt" on BD_Bdgd with the 43-name UniConsumBaixaTensao set.
        ' Worked sizes: 27 register fields at 0 to 26, then twelve "`ene_NN`" values at 27 to 38,
        ' then "`dic`", "`fic`", "`semred`" and "`descr`" at 39 to 42, for 27 + 12 + 4 = 43.
        ' p6_UniConsumBaixaTensao has the same 43 rows.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Consumidora de Baixa Tensão", Integracao.BD_Bdgd, "ucbt", pCriterioOpcional, p6_UniConsumBaixaTensao, p7_UniConsumBaixaTensao, p8_UniConsumBaixaTensao)
    End Sub

    '-- PESQUISAR UNIDADE CONSUMIDOR ALTA TENSAO
    '-------------------------------------------
    Public Sub PesquisarUniConsumAltaTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ucat" on BD_Bdgd with the 77-name UniConsumAltaTensao set, the
        ' longest field list in this module. Size check: 25 register fields plus four twelve-month
        ' blocks (48) plus four closing fields gives 77. p6_UniConsumAltaTensao.GetLength(0) is
        ' also 77, so the "`descr`" at index 76 has a caption.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Consumidora de Alta Tensão", Integracao.BD_Bdgd, "ucat", pCriterioOpcional, p6_UniConsumAltaTensao, p7_UniConsumAltaTensao, p8_UniConsumAltaTensao)
    End Sub

    '-- PESQUISAR TIPO ISOLACAO FASE
    '-------------------------------
    Public Sub PesquisarTipoIsolacaoFase(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tcaboiso" on BD_Dda_Nss with the two-field
        ' TipoIsolacaoFase set. p7_SegCondutor holds four matching description fields,
        ' "`ds_tcaboiso_1`", "_2", "_3" and "_neu", at indexes 23, 25, 27 and 29. The dialog title
        ' reads "Pesquisar Tipo de Isolação", without the word Fase.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Isolação", Integracao.BD_Dda_Nss, "tcaboiso", pCriterioOpcional, p6_TipoIsolacaoFase, p7_TipoIsolacaoFase, p8_TipoIsolacaoFase)
    End Sub

    '-- PESQUISAR TIPO MATERIAL FASE
    '-------------------------------
    Public Sub PesquisarTipoMaterialFase(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tcabomat" on BD_Dda_Nss with the two-field
        ' TipoMaterialFase set. The matching "`ds_tcabomat_*`" fields in p7_SegCondutor sit at 15,
        ' 17, 19 and 21, each right after its "`mat_*`" code. A single table serves the three
        ' phases and the neutral.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Material", Integracao.BD_Dda_Nss, "tcabomat", pCriterioOpcional, p6_TipoMaterialFase, p7_TipoMaterialFase, p8_TipoMaterialFase)
    End Sub

    '-- PESQUISAR TIPO BITOLA FASE
    '----------------------------
    Public Sub PesquisarTipoBitolaFase(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tcabobit" on BD_Dda_Nss with the two-field
        ' TipoBitolaFase set. In p7_SegCondutor the codes "`bit_fas_1`" to "`bit_neu`" sit at the
        ' even indexes 6 to 12, and their "`ds_tcabobit_*`" descriptions at the odd indexes 7 to
        ' 13.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Bitola", Integracao.BD_Dda_Nss, "tcabobit", pCriterioOpcional, p6_TipoBitolaFase, p7_TipoBitolaFase, p8_TipoBitolaFase)
    End Sub

    '-- PESQUISAR TIPO FORMACAO CABO
    '------------------------------
    Public Sub PesquisarTipoFormacaoCabo(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tcabofor" on BD_Dda_Nss with the two-field
        ' TipoFormaCabo set. The matching description is "`ds_tcabofor`" at index 5 of
        ' p7_SegCondutor, and bare "ds_tcabofor" at index 6 of p7_SegCondutorId. The "`id`" prefix
        ' accounts for the one-place shift.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Formação do Cabo", Integracao.BD_Dda_Nss, "tcabofor", pCriterioOpcional, p6_TipoFormaCabo, p7_TipoFormaCabo, p8_TipoFormaCabo)
    End Sub

    '-- PESQUISAR TIPO GEOMETRIA CABO
    '--------------------------------
    Public Sub PesquisarTipoGeometriaCabo(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tcabogeom" on BD_Dda_Nss with the two-field
        ' TipoGeomeCabo set. "`ds_tcabogeom`" is index 3 of p7_SegCondutor, and "ds_tcabogeom" is
        ' index 4 of p7_SegCondutorId. Both pair with the caption "Descrição Geometria Cabo".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Geometria do Cabo", Integracao.BD_Dda_Nss, "tcabogeom", pCriterioOpcional, p6_TipoGeomeCabo, p7_TipoGeomeCabo, p8_TipoGeomeCabo)
    End Sub

    '-- PESQUISAR EQUIP REGULADOR
    '----------------------------
    Public Sub PesquisarEquipRegulador(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "eqre" on BD_Bdgd with the EsquipRegulador set of 54 names.
        ' Worked positions: the pot triple is at 4 to 6, "`tip_regu`" and "`ds_tregu`" at 7 and 8,
        ' "`rel_tp`" at 19, "`rel_tc`" at 21, "`odi`" at 23, "`r`" at 39, "`xhl`" at 40,
        ' "`ene_01`" to "`ene_12`" at 41 to 52, and "`descr`" at 53. p6_EsquipRegulador also has
        ' 54 rows.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Equipamento Regulador", Integracao.BD_Bdgd, "eqre", pCriterioOpcional, p6_EsquipRegulador, p7_EsquipRegulador, p8_EsquipRegulador)
    End Sub

    '-- PESQUISAR TRANSFORMADOR CORRENTE
    '--------------------------------
    Public Sub PesquisarTransformadorCorrente(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "treltc" on BD_Dda_Nss with the two-field TransCorre
        ' set. In the regulator set, "`rel_tc`" at index 21 and "`ds_treltc`" at 22 carry the code
        ' and description of this table. The title speaks of the "Relação" of the current
        ' transformer.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Relação do Transformador de Corrente", Integracao.BD_Dda_Nss, "treltc", pCriterioOpcional, p6_TransCorre, p7_TransCorre, p8_TransCorre)
    End Sub

    '-- PESQUISAR TRANSFORMADOR POTENCIAL
    '--------------------------------
    Public Sub PesquisarTransformadorPotencial(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "treltp" on BD_Dda_Nss with the two-field TransPoten
        ' set. In the regulator set, "`rel_tp`" at index 19 and "`ds_treltp`" at 20 sit under
        ' "Código Transf. Potencial" and "Descrição Transf. Potencial". The TransPoten and
        ' TransCorre sets have the same shape and differ only by their arrays' names.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Relação do Transformador de Potencial", Integracao.BD_Dda_Nss, "treltp", pCriterioOpcional, p6_TransPoten, p7_TransPoten, p8_TransPoten)
    End Sub

    '-- PESQUISAR TIPO REGULADOR
    '----------------------------
    Public Sub PesquisarTipoRegulador(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tregu" on BD_Dda_Nss with the two-field TipoReg set,
        ' both names backticked. The regulator set holds "`tip_regu`" at 7 and "`ds_tregu`" at 8,
        ' under "Código Tipo Regulador" and "Descrição Tipo Regulador".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Regulador", Integracao.BD_Dda_Nss, "tregu", pCriterioOpcional, p6_TipoReg, p7_TipoReg, p8_TipoReg)
    End Sub

    '-- PESQUISAR EQUIP MEDIDOR
    '----------------------------
    Public Sub PesquisarEquipMedidor(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "eqme" on BD_Bdgd with the 24-name EquipMed set. It is the only
        ' equipment set here without "`iduc`". "`tipmed`" at index 9, under "Tipo Medição",
        ' precedes the accounting block, which starts with "`odi`" at 10.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Equipamento Medidor", Integracao.BD_Bdgd, "eqme", pCriterioOpcional, p6_EquipMed, p7_EquipMed, p8_EquipMed)
    End Sub

    '-- PESQUISAR EQUIP SECCIONADOR
    '----------------------------
    Public Sub PesquisarEquipSeccionador(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "eqse" on BD_Bdgd with the 33-name EquipSecc set. The set
        ' combines four lookups: the clas_ten triple at 4 to 6, the elo fusível pair at 7 and 8,
        ' the meio isolante pair at 9 and 10, and the cor_nom triple at 14 to 16. The fas_con
        ' triple sits between them at 11 to 13.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Equipamento Seccionador", Integracao.BD_Bdgd, "eqse", pCriterioOpcional, p6_EquipSecc, p7_EquipSecc, p8_EquipSecc)
    End Sub

    '-- PESQUISAR CORRENTE NOMINAL
    '----------------------------
    Public Sub PesquisarCorrenteNominal(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tcor" on BD_Dda_Nss with the three-name CorreNomi set, not the
        ' tcor DDA arrays. The set passed therefore starts with "`cod_id`" and includes no "`id`"
        ' column, and its value field is "`corr`", not "`cor`". Pesquisar_DDA_Tabela_tcor shares
        ' the same table name in its own name, but this Sub does not call it.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Corrente Nominal", Integracao.BD_Dda_Nss, "tcor", pCriterioOpcional, p6_CorreNomi, p7_CorreNomi, p8_CorreNomi)
    End Sub

    '-- PESQUISAR MEIO ISOLANTE
    '----------------------------
    Public Sub PesquisarMeioIsolante(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tmeiiso" on BD_Dda_Nss with the two-field MeioIsola
        ' set. EquipSecc holds the code "`mei_iso`" at index 9 and "`ds_tmeiiso`" at 10. Both
        ' caption rows of p6_MeioIsola are flagged "E".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Meio Isolante", Integracao.BD_Dda_Nss, "tmeiiso", pCriterioOpcional, p6_MeioIsola, p7_MeioIsola, p8_MeioIsola)
    End Sub

    '-- PESQUISAR ELO FUSIVEL
    '----------------------------
    Public Sub PesquisarEloFusivel(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tcapelfu" on BD_Dda_Nss with the two-field EloFus set.
        ' The description "`ds_tcapelfu`" appears at index 8 of EquipSecc, index 15 of TransDist
        ' and index 9 of each seccionadora set. That is four tables that each carry the text of
        ' this lookup.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Elo Fusível", Integracao.BD_Dda_Nss, "tcapelfu", pCriterioOpcional, p6_EloFus, p7_EloFus, p8_EloFus)
    End Sub

    '-- PESQUISAR EQUIP SISTEMA ATERRAMENTO
    '--------------------------------------
    Public Sub PesquisarEquipSistAterramento(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "eqsiat" on BD_Bdgd with the 23-name EsquipSistAter set. It
        ' matches the ServAux layout of 22 names plus "`comp`" at index 20. That insertion pushes
        ' "`dat_imo`" to 21 and "`descr`" to 22, against 20 and 21 in ServAux.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Equipamento Sistema de Aterramento", Integracao.BD_Bdgd, "eqsiat", pCriterioOpcional, p6_EsquipSistAter, p7_EsquipSistAter, p8_EsquipSistAter)
    End Sub

    '-- PESQUISAR EQUIP COMPENSADOR REATIVIDADE
    '--------------------------------
    Public Sub PesquisarEquipCompReativo(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "eqcr" on BD_Bdgd with the 21-name EsquipCompReativo set. It has
        ' no tipo unidade triple, so "`sub`" is 4 and "`ds_sub`" is 5. In ServAux they sit at 2
        ' and 3.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Equipamento Compensador de Reativo", Integracao.BD_Bdgd, "eqcr", pCriterioOpcional, p6_EsquipCompReativo, p7_EsquipCompReativo, p8_EsquipCompReativo)
    End Sub

    '-- PESQUISAR EQUIP TRANSF SERV AUX
    '-----------------------------------
    Public Sub PesquisarEquipTransfServAux(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "eqtrsx" on BD_Bdgd with the 22-name EsquipTransfServAux set. Its
        ' first caption row repeats "Código Equip. Transf. Medida" from the medida set. The dialog
        ' title, which names the serviço auxiliar, is what tells the two searches apart on screen.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Equipamento Transformador de Serviço Auxiliar", Integracao.BD_Bdgd, "eqtrsx", pCriterioOpcional, p6_EsquipTransfServAux, p7_EsquipTransfServAux, p8_EsquipTransfServAux)
    End Sub

    '-- PESQUISAR EQUIP TRANSF MEDIDA
    '--------------------------------
    Public Sub PesquisarEquipTransfMedida(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "eqtrm" on BD_Bdgd with the 23-name EsquipTransfMedida set.
        ' "`pac`" at index 2 is the one field it has beyond ServAux, and it shifts "`odi`" to 8.
        ' "`dat_imo`" ends at 21 and "`descr`" at 22.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Equipamento Transformador de Medida", Integracao.BD_Bdgd, "eqtrm", pCriterioOpcional, p6_EsquipTransfMedida, p7_EsquipTransfMedida, p8_EsquipTransfMedida)
    End Sub

    '-- PESQUISAR TIPO UNIDADE
    '--------------------------
    Public Sub PesquisarTipoUnidade(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tuni" on BD_Dda_Nss with the three-name TipoUnid set:
        ' "`cod_id`", "`unidade`", "`descr`". The value column "`unidade`" is index 1 here and
        ' index 2 in the tuni DDA arrays, which put "`id`" first. The equipment sets reference the
        ' code as "`tip_unid`".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Unidade", Integracao.BD_Dda_Nss, "tuni", pCriterioOpcional, p6_TipoUnid, p7_TipoUnid, p8_TipoUnid)
    End Sub

    '-- PESQUISAR EQUIP TRANFS SUBEST
    '---------------------------------
    Public Sub PesquisarEquipTransfSubest(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "eqtrs" on BD_Bdgd with the 47-name EsquipTransfSubest set.
        ' "`flx_inv`" at index 15, under "Fluxo Inverso", and "`pot_f01`"/"`pot_f02`" at 44 and 45
        ' appear in no other equipment set here. The first caption row reads "Código Equip.
        ' Transf. Distr.", as in the distribution set.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Equipamento Transformador de Subestação", Integracao.BD_Bdgd, "eqtrs", pCriterioOpcional, p6_EsquipTransfSubest, p7_EsquipTransfSubest, p8_EsquipTransfSubest)
    End Sub

    '-- PESQUISAR EQUIP TRANSF DISTRIBUICAO
    '---------------------------------------
    Public Sub PesquisarEquipTransfDistr(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "eqtrd" on BD_Bdgd with the 55-name EsquipTransfDistr set. The
        ' three winding-connection triples, "`lig_fas_p`", "`lig_fas_s`" and "`lig_fas_t`" with
        ' their fios/fases, fill indexes 25 to 33. The subestação set has no such triples.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Equipamento Transformador de Distribuição", Integracao.BD_Bdgd, "eqtrd", pCriterioOpcional, p6_EsquipTransfDistr, p7_EsquipTransfDistr, p8_EsquipTransfDistr)
    End Sub

    '-- PESQUISAR ESQUEMA LIGACAO
    '----------------------------
    Public Sub PesquisarEsquemaLigacao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tlig" on BD_Dda_Nss with the two-field EsqLig set.
        ' Both transformer equipment sets carry "`lig`" at index 11 and "`ds_tlig`" at 12, under
        ' "Código Esquema Ligação" and "Descrição Esquema Ligação".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Esquema de Ligação", Integracao.BD_Dda_Nss, "tlig", pCriterioOpcional, p6_EsqLig, p7_EsqLig, p8_EsqLig)
    End Sub

    '-- PESQUISAR POTENCIA NOMINAL
    '-----------------------------
    Public Sub PesquisarPotenciaNominal(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tpotaprt" on BD_Dda_Nss with the three-name PotNom set, whose
        ' value is "`pot`" at index 1. Pesquisar_DDA_Tabela_tpotaprt carries the same table name,
        ' but its arrays start with "`id`", which puts "`pot`" at 2. Equipment sets name the same
        ' value "`pot_tpotaprt`".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Potência Nominal", Integracao.BD_Dda_Nss, "tpotaprt", pCriterioOpcional, p6_PotNom, p7_PotNom, p8_PotNom)
    End Sub

    '-- PESQUISAR CLASSE TENSAO
    '----------------------------
    Public Sub PesquisarClasseTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tclaten" on BD_Dda_Nss with the three-name ClasTen set:
        ' "`cod_id`", "`ten`", "`descr`". All three are backticked and all three captions are
        ' flagged "E". In the tclaten DDA arrays, the "Tensão" row is flagged "D" instead.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Classe de Tensão", Integracao.BD_Dda_Nss, "tclaten", pCriterioOpcional, p6_ClasTen, p7_ClasTen, p8_ClasTen)
    End Sub

    '-- PESQUISAR PONTO ILUMINACAO PUBLICA
    '-------------------------------------
    Public Sub PesquisarPontoIlumincaoPublica(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "pip" on BD_Bdgd with the 33-name PontIlumPub set. In
        ' p6_PontIlumPub, rows 0 to 14 are flagged "E", while rows 15 to 32 are flagged "D". That
        ' covers the twelve MWh columns and also "dic", "fic", "liv", "semred", "dat_con" and
        ' "descr".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Ponto de Iluminação Pública", Integracao.BD_Bdgd, "pip", pCriterioOpcional, p6_PontIlumPub, p7_PontIlumPub, p8_PontIlumPub)
    End Sub

    '-- PESQUISAR SITUACAO ATIVACAO
    '---------------------------
    Public Sub PesquisarSituacaoAtivacao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tsitati" on BD_Dda_Nss with the two-field SitAtiv set.
        ' PesquisarTSITATI searches the same table under the same title with the padrão 1 arrays.
        ' The two differ by the leading "`id`" column and by the caption rows each set supplies.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Situação de Ativação", Integracao.BD_Dda_Nss, "tsitati", pCriterioOpcional, p6_SitAtiv, p7_SitAtiv, p8_SitAtiv)
    End Sub

    '-- PESQUISAR GRUPO TARIFARIO
    '----------------------------
    Public Sub PesquisarGrupoTarifario(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tgrutar" on BD_Dda_Nss with the two-field GrupTari
        ' set. The consumer and iluminação pública sets carry the matching description
        ' "ds_tgrutar" or "`ds_tgrutar`", for example at index 11 of p7_PontIlumPub.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Grupo Tarifário", Integracao.BD_Dda_Nss, "tgrutar", pCriterioOpcional, p6_GrupTari, p7_GrupTari, p8_GrupTari)
    End Sub

    '-- PESQUISAR GRUPO TENSAO
    '-------------------------
    Public Sub PesquisarGrupoTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tgruten" on BD_Dda_Nss with the two-field GrupTensao
        ' set. "ds_tgruten" appears at index 9 of p7_PontIlumPub and, backticked, at index 19 of
        ' p7_UniConsumMediaTensao. UniGeradora instead stores the code as "gru_ten".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Grupo de Tensão", Integracao.BD_Dda_Nss, "tgruten", pCriterioOpcional, p6_GrupTensao, p7_GrupTensao, p8_GrupTensao)
    End Sub

    '-- PESQUISAR CLASSE SUBCLASSE
    '-----------------------------
    Public Sub PesquisarClasse_Subclasse(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tclasubcla" on BD_Dda_Nss with the two-field ClaSubcla
        ' set. The matching "ds_tclasubcla" sits at index 6 of p7_PontIlumPub and at indexes 12 to
        ' 14 of the three consumer sets, depending on how many fields precede it.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Classe e Subclasse", Integracao.BD_Dda_Nss, "tclasubcla", pCriterioOpcional, p6_ClaSubcla, p7_ClaSubcla, p8_ClaSubcla)
    End Sub

    '-- PESQUISAR PERDA TECNICA
    '-----------------------------
    Public Sub PesquisarPerdaTecnica(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "pt" on BD_Bdgd with the 17-name PerTec set. Caption rows 4 to 15
        ' are flagged "D" and the rest "E", so twelve of the seventeen columns carry "D". "categ"
        ' at index 2 holds the code that PesquisarCategoriaPerdaTecnica looks up in "tcatpt".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Perda Técnica", Integracao.BD_Bdgd, "pt", pCriterioOpcional, p6_PerTec, p7_PerTec, p8_PerTec)
    End Sub

    '-- PESQUISAR CATEGORIA PERDA TECNICA
    '-------------------------------------
    Public Sub PesquisarCategoriaPerdaTecnica(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tcatpt" on BD_Dda_Nss with the two-field CatPerTec
        ' set. The matching description "ds_tcatpt" is index 3 of p7_PerTec, under "Descrição
        ' Categoria". Both captions here are flagged "E".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Categoria de Perda Técnica", Integracao.BD_Dda_Nss, "tcatpt", pCriterioOpcional, p6_CatPerTec, p7_CatPerTec, p8_CatPerTec)
    End Sub

    '-- PESQUISAR PERDA NAO TECNICA
    '---------------------------------------
    Public Sub PesquisarPerdaNaoTecnica(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "pnt" on BD_Bdgd with the 17-name PerNTec set. Every name in it
        ' is backticked, whereas p7_PerTec leaves "dist", "categ" and "ds_tcatpt" bare. Index 1 is
        ' therefore "`dist`" here and "dist" there.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Perda Não Técnica", Integracao.BD_Bdgd, "pnt", pCriterioOpcional, p6_PerNTec, p7_PerNTec, p8_PerNTec)
    End Sub

    '-- PESQUISAR INDICADORES GERENCIAIS
    '------------------------------------
    Public Sub PesquisarIndicadoresGerenciais(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "indger" on BD_Bdgd with the six-name IndicaGerencial set. All
        ' caption rows are flagged "E", including "Mês Referência" and "Ano Referência" at 3 and
        ' 4.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Indicadores Gerenciais", Integracao.BD_Bdgd, "indger", pCriterioOpcional, p6_IndicaGerencial, p7_IndicaGerencial, p8_IndicaGerencial)
    End Sub

    '-- PESQUISAR RAMAL LIGACAO
    '-------------------------------------
    Public Sub PesquisarRamalLigacao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ramlig" on BD_Bdgd with the 34-name Ramalligacao set. Worked
        ' positions: "ctmt" and "ds_ctmt" at 7 and 8, "tip_cnd" at 21, the "_fas" accounting group
        ' at 24 to 27, the "_neu" group at 28 to 31, "comp" at 32 and "descr" at 33.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Ramal de Ligação", Integracao.BD_Bdgd, "ramlig", pCriterioOpcional, p6_Ramalligacao, p7_Ramalligacao, p8_Ramalligacao)
    End Sub

    '-- PESQUISAR SEGMENTO CONDUTOR
    '------------------------------------
    Public Sub PesquisarSegmentoCondutor(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "segcon" on BD_Bdgd with the 53-name SegCondutor set. Size check:
        ' 6 identifying fields, 24 code/description fields (three kinds times four conductors
        ' times two), 6 electrical values from "`cnd_fas`" to "`cmax`", 16 fas/neu group fields
        ' and "`descr`". That gives 6 + 24 + 6 + 16 + 1 = 53.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Segmento Condutor", Integracao.BD_Bdgd, "segcon", pCriterioOpcional, p6_SegCondutor, p7_SegCondutor, p8_SegCondutor)
    End Sub

    '-- PESQUISAR FASES CONEXAO
    '----------------------------
    Public Sub PesquisarFasesConexao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tfascon" on BD_Dda_Nss with the four-name FaseConexao set, which
        ' has no "`id`". PesquisarTFASCON shows the same table under the same title "Pesquisar
        ' Fases de Conexão" with the five-name DDA tfascon set. There "quant_fios" is
        ' "`quant_fios`" at index 2, whereas here it is bare at index 1.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Fases de Conexão", Integracao.BD_Dda_Nss, "tfascon", pCriterioOpcional, p6_FaseConexao, p7_FaseConexao, p8_FaseConexao)
    End Sub

    '-- PESQUISAR MEDIA TENSAO
    '------------------------------
    Public Sub PesquisarMediaTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ctmt" on BD_Bdgd with the 58-name MedTensao set. p6_MedTensao
        ' has 58 rows, all flagged "E". PesquisarCTMT shows the same table under the identical
        ' title with only seven columns, so the title alone does not show which set is in play.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Circuito de Média Tensão", Integracao.BD_Bdgd, "ctmt", pCriterioOpcional, p6_MedTensao, p7_MedTensao, p8_MedTensao)
    End Sub

    '-- PESQUISAR TRANSFORMADORAS DISTRIBUICAO
    '------------------------------------------
    Public Sub PesquisarTransformadoraDistribuicao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "untrd" on BD_Bdgd with the 33-name TransDist set. Every name in
        ' it is backticked, and it contains no "`dist`" entry. PesquisarUNTRD searches the same
        ' table with the six-name Id set, which does carry "dist".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Transformadora de Distribuição", Integracao.BD_Bdgd, "untrd", pCriterioOpcional, p6_TransDist, p7_TransDist, p8_TransDist)
    End Sub

    '-- PESQUISAR TRANSFORMADORAS SUBESTACAO
    '------------------------------------------
    Public Sub PesquisarTransformadoraSubestacao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "untrs" on BD_Bdgd with the 55-name TransSub set. The energy
        ' blocks are "`enes_NN`" for the secondary at 30 to 41 and "`enet_NN`" for the tertiary at
        ' 42 to 53. PesquisarUNTRS searches the same table with the six-name Id set.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Transformadora de Subestação", Integracao.BD_Bdgd, "untrs", pCriterioOpcional, p6_TransSub, p7_TransSub, p8_TransSub)
    End Sub

    '-- PESQUISAR AREA DE ATUACAO
    '--------------------------------
    Public Sub PesquisarAreaAtuacao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "arat" on BD_Bdgd with the six-name arat set. p6_arat flags "N.º
        ' Empregados" and "N.º Terceirizados" "D", which pair with "fun_pr" and "fun_te" at
        ' indexes 3 and 4. Here "`id`" comes first under "Código" and "`cod_id`" second, under
        ' "Código Dist".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Área de Atuação", Integracao.BD_Bdgd, "arat", pCriterioOpcional, p6_arat, p7_arat, p8_arat)
    End Sub

    '-- PESQUISAR SUBESTACAO
    '---------------------------
    Public Sub PesquisarSubestacao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "sub" on BD_Bdgd with the six-name sub set, all flagged "E".
        ' PesquisarSUB uses the same table and title with the five-name Id set. In that set "`id`"
        ' comes first and "pos"/"ds_tpos" are absent.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Subestação", Integracao.BD_Bdgd, "sub", pCriterioOpcional, p6_sub, p7_sub, p8_sub)
    End Sub

    '-- PESQUISAR POSSE
    '---------------------------
    Public Sub PesquisarPosse(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tpos" on BD_Dda_Nss with the two-field posse set. PesquisarTPOS
        ' searches the same table under the same title, "Pesquisar Posse", with the padrão 1
        ' arrays. That puts "`id`" at index 0 and "`cod_id`" at 1, where this set has "`cod_id`"
        ' at 0.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Posse", Integracao.BD_Dda_Nss, "tpos", pCriterioOpcional, p6_posse, p7_posse, p8_posse)
    End Sub

    '-- PESQUISAR TENSAO
    '------------------------
    Public Sub PesquisarTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tten" on BD_Dda_Nss with the three-name tensao set; "ten" at
        ' index 1 is flagged "D". PesquisarAuxiliares reaches the same table through
        ' Pesquisar_DDA_Tabela_tten, with four columns led by "`id`", under a different title.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tensão", Integracao.BD_Dda_Nss, "tten", pCriterioOpcional, p6_tensao, p7_tensao, p8_tensao)
    End Sub

    '-- PESQUISAR SITUACAO CONTABIL
    '------------------------------
    Public Sub PesquisarSituacaoContabil(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tsitcont" on BD_Dda_Nss with the two-field SitContab
        ' set. "sitcont" and "ds_tsitcont", bare or backticked, appear in the accounting blocks of
        ' the bar, PontoNot and equipment sets. Ramalligacao carries them with "_fas" and "_neu"
        ' suffixes.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Situação Contábil", Integracao.BD_Dda_Nss, "tsitcont", pCriterioOpcional, p6_SitContab, p7_SitContab, p8_SitContab)
    End Sub

    '-- PESQUISAR CONJUNTO
    '------------------------
    Public Sub PesquisarConjunto1(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "conj" on BD_Bdgd with the four-name Conj set, which starts with
        ' "`cod_id`" and has no "`id`". PesquisarCONJ, right below, differs only in the arrays it
        ' passes.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Conjunto", Integracao.BD_Bdgd, "conj", pCriterioOpcional, p6_Conj, p7_Conj, p8_Conj)
    End Sub
    '-- PESQUISAR CONJUNTO
    '------------------------
    Public Sub PesquisarCONJ(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the same title, database and table as PesquisarConjunto1 just above,
        ' but with the ConjId arrays. These add "`id`" at index 0 and shift the other four names
        ' up by one. The Sub a caller uses decides which of the two column layouts the search
        ' receives.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Conjunto", Integracao.BD_Bdgd, "conj", pCriterioOpcional, p6_ConjId, p7_ConjId, p8_ConjId)
    End Sub

    '-- PESQUISAR BASE
    '---------------------
    Public Sub PesquisarBase(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "base" on BD_Bdgd with the Base set. It is the only set here
        ' whose caption rows use the flag "C" on three rows in a row, the three dates at indexes 2
        ' to 4.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Base", Integracao.BD_Bdgd, "base", pCriterioOpcional, p6_Base, p7_Base, p8_Base)
    End Sub

    '-- PESQUISAR BARRAMENTO
    '-------------------------
    Public Sub PesquisarBarramento(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "bar" on BD_Bdgd with the 24-name bar set. The accounting block
        ' runs from "odi" at 10 through "ds_tsitcont" at 22, with "iduc" at 20 sitting between
        ' "a6" and "sitcont".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Barramento", Integracao.BD_Bdgd, "bar", pCriterioOpcional, p6_bar, p7_bar, p8_bar)
    End Sub

    '-- PESQUISAR BAY
    '---------------------------
    Public Sub PesquisarBay(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "bay" on BD_Bdgd with the nine-name bay set. "sub_grp" and
        ' "ds_tsubgrp" at 2 and 3 reuse the subgroup names that PesquisarSubgrupo1 looks up in
        ' "tsubgrp".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Bay", Integracao.BD_Bdgd, "bay", pCriterioOpcional, p6_bay, p7_bay, p8_bay)
    End Sub

    '-- PESQUISAR BALANCO DE ENERGIA
    '-------------------------------
    Public Sub PesquisarBalancoEnergia(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "be" on BD_Bdgd with the eight-name BalEnergia set. The code
        ' fields "sub_grp" and "org_ener" at indexes 3 and 5 use the same names as the tables
        ' behind PesquisarSubgrupo and PesquisarOrigemEnergia, "tsubgrp" and "torgener".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Balanço de Energia", Integracao.BD_Bdgd, "be", pCriterioOpcional, p6_BalEnergia, p7_BalEnergia, p8_BalEnergia)
    End Sub

    '-- PESQUISAR SUBGRUPO
    '----------------------
    Public Sub PesquisarSubgrupo1(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tsubgrp" on BD_Dda_Nss with the two-field Subgrupo set.
        ' PesquisarSubgrupo, below, searches the same table with the same title but passes the
        ' padrão 1 arrays. So the trailing 1 in the name selects a two-column result rather than a
        ' three-column one.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Subgrupo", Integracao.BD_Dda_Nss, "tsubgrp", pCriterioOpcional, p6_Subgrupo, p7_Subgrupo, p8_Subgrupo)
    End Sub

    ''' <summary>
    ''' PesquisarSubgrupo has the same parameter list as PesquisarSubgrupo1 just above; the two
    ''' differ only by the trailing 1 in the name. A call is bound to one of them at compile time by
    ''' that name, so merging or renaming either one needs every caller of that name changed.
    ''' </summary>
    Public Sub PesquisarSubgrupo(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This passes exactly the arguments that Pesquisar_DDA_Tabela_Padrao_1 would pass for
        ' pTabela "tsubgrp" with pTituloPesquisa "Pesquisar Subgrupo": the same database,
        ' criterion and three padrão 1 arrays. The two routes therefore open identical searches.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Subgrupo", Integracao.BD_Dda_Nss, "tsubgrp", pCriterioOpcional, p6_dda_colunas_padrao_1, p7_dda_colunas_padrao_1, p8_dda_colunas_padrao_1)
    End Sub

    '-- PESQUISAR ORIGEM DA ENERGIA
    '------------------------------------------------------------------------------------------------------------
    Public Sub PesquisarOrigemEnergia(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "torgener" on BD_Dda_Nss with the padrão 1 arrays. It matches a
        ' call to Pesquisar_DDA_Tabela_Padrao_1 with "torgener" and the title "Pesquisar Origem da
        ' Energia". Without that title, the padrão 1 route would fall back to "Pesquisar
        ' torgener".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Origem da Energia", Integracao.BD_Dda_Nss, "torgener", pCriterioOpcional, p6_dda_colunas_padrao_1, p7_dda_colunas_padrao_1, p8_dda_colunas_padrao_1)
    End Sub

    '-- PESQUISAR Tipo Ponto Notavel
    '--------------------------------
    Public Sub PesquisarTipoPontoNotavel(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "tponnot" on BD_Dda_Nss with the two-field TipoPontoNot
        ' set. "tip_pn" and "ds_tponnot" sit at 2 and 3 of p7_PontoNot and at 3 and 4 of
        ' p7_PontoNotId.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Ponto Notável", Integracao.BD_Dda_Nss, "tponnot", pCriterioOpcional, p6_TipoPontoNot, p7_TipoPontoNot, p8_TipoPontoNot)
    End Sub

    '-- PESQUISAR Tipo Estrutura
    '------------------------------------------
    Public Sub PesquisarTipoEstrutura(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "testr" on BD_Dda_Nss with the two-field TipoEst set.
        ' p7_PontoNot holds "estr" at 6 and "ds_testr" at 7, under "Código Tipo Estrutura" and
        ' "Descrição Tipo Estrutura".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Tipo de Estrutura", Integracao.BD_Dda_Nss, "testr", pCriterioOpcional, p6_TipoEst, p7_TipoEst, p8_TipoEst)
    End Sub

    '-- PESQUISAR Material Estrutura
    '-------------------------------------------
    Public Sub PesquisarMaterialEstrutura(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the fixed table "testmat" on BD_Dda_Nss with the two-field MatEst set.
        ' Its caption rows read "Código Tipo" and "Descrição", the same as TipoEst. p7_PontoNot
        ' holds "mat" and "ds_testmat" at 8 and 9.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Material da Estrutura", Integracao.BD_Dda_Nss, "testmat", pCriterioOpcional, p6_MatEst, p7_MatEst, p8_MatEst)
    End Sub

    '-- PESQUISAR Esforco Estrutura
    '------------------------------------------
    Public Sub PesquisarEsforcoEstrutura(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "testesf" on BD_Dda_Nss with the three-name EsfEst set, which has
        ' "`esf`" at index 1. Pesquisar_DDA_Tabela_testesf, named for the same table, would use
        ' arrays that start with "`id`", putting "`esf`" at 2. p7_PontoNot reads this group as
        ' "esf", "vr_esf", "ds_testesf" at 10 to 12.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Esforço da Estrutura", Integracao.BD_Dda_Nss, "testesf", pCriterioOpcional, p6_EsfEst, p7_EsfEst, p8_EsfEst)
    End Sub

    '-- PESQUISAR Altura Estrutura
    '----------------------------
    Public Sub PesquisarAlturaEstrutura(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "testalt" on BD_Dda_Nss with the three-name AltEst set, whose
        ' "Altura" row is flagged "E". p6_dda_colunas_testalt flags the same column "D".
        ' p7_PontoNot holds "alt", "vr_alt", "ds_testalt" at 13 to 15.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Altura da Estrutura", Integracao.BD_Dda_Nss, "testalt", pCriterioOpcional, p6_AltEst, p7_AltEst, p8_AltEst)
    End Sub

    '-- PESQUISAR Area Localicacao
    '----------------------------------
    Public Sub PesquisarAreaLocalizacao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tare" on BD_Dda_Nss with the two-field AreaLoc set.
        ' PesquisarTARE searches the same table under the same title, "Pesquisar Área de
        ' Localização", with the padrão 1 arrays. Only the leading "`id`" column tells the two
        ' results apart.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Área de Localização", Integracao.BD_Dda_Nss, "tare", pCriterioOpcional, p6_AreaLoc, p7_AreaLoc, p8_AreaLoc)
    End Sub

    '-- PESQUISAR Ponto Notavel
    '------------------------------------------------------------------------------------------------------------
    Public Sub PesquisarPontoNotavel(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ponnot" on BD_Bdgd with the 36-name PontoNot set, all flagged
        ' "E". PesquisarPONNOT opens the same table under the same title with six columns. The
        ' accounting block here ends with "sitcont" and "ds_tsitcont" at 33 and 34, with no
        ' "iduc".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Ponto Notável", Integracao.BD_Bdgd, "ponnot", pCriterioOpcional, p6_PontoNot, p7_PontoNot, p8_PontoNot)
    End Sub

    '-- PESQUISAR Todos Atributos
    '------------------------------------------------------------------------------------------------------------
    Public Sub PesquisarAuxiliares(pFormOrigem As Form, ByVal pMetodoOrigem As String, pTabela As String, Optional pCriterioOpcional As String = "")
        ' tten tem conjunto proprio; as demais tabelas DDA so tem codigo e descricao
        If pTabela = "tten" Then
            ' This branch runs only when pTabela equals "tten" under the project's string
            ' comparison mode, which is case-sensitive unless Option Compare Text is in effect. It
            ' passes the fixed title "Pesquisar Tensão", so the "Pesquisar " & pTabela fallback
            ' does not apply. It leaves pParametroOpcional at its default of Nothing.
            Pesquisar_DDA_Tabela_tten(pFormOrigem, pMetodoOrigem, pTabela, pCriterioOpcional, "Pesquisar Tensão")
        Else
            ' Every other table name, including "" or Nothing, goes to the padrão 1 search. No
            ' title is passed, so the dialog title is built from the table name: pTabela "tpos"
            ' gives "Pesquisar tpos". pCriterioOpcional passes through unchanged.
            Pesquisar_DDA_Tabela_Padrao_1(pFormOrigem, pMetodoOrigem, pTabela, pCriterioOpcional)
        End If
    End Sub

    '-- PESQUISAR Energia Passante no Ponto de Conexao
    '------------------------------------------------------------------------------------------------------------
    Public Sub PesquisarEnergiaPassante(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ep" on BD_Bdgd with the eight-name EnerPassante set. It has the
        ' same slot layout as BalEnergia: "`id`", "`cod_id`" and "dist" first, then two
        ' code/description pairs, then "descr".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Energia Passante", Integracao.BD_Bdgd, "ep", pCriterioOpcional, p6_EnerPassante, p7_EnerPassante, p8_EnerPassante)
    End Sub

    '-- PESQUISAR CNAE
    '-----------------------
    Public Sub PesquisarCnae1(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "cnae" on BD_Bdgd with the Cnae set, whose names "`codigo`",
        ' "descricao" and "situacao" differ from the cod_id/descr pattern. All three caption rows
        ' are flagged "E".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar CNAE", Integracao.BD_Bdgd, "cnae", pCriterioOpcional, p6_Cnae, p7_Cnae, p8_Cnae)
    End Sub

    ''' <summary>
    ''' This Sub shares its full parameter list with PesquisarCnae1. A call reaches one or the other
    ''' only by name, so keep both names stable while any screen still calls them.
    ''' </summary>
    Public Sub PesquisarCnae(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the same title, database and table as PesquisarCnae1 above, with the
        ' four-name CnaeId set. The only difference is the extra "`id`" column at index 0, under a
        ' "Código" caption flagged "D".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar CNAE", Integracao.BD_Bdgd, "cnae", pCriterioOpcional, p6_CnaeId, p7_CnaeId, p8_CnaeId)
    End Sub
#End Region

#Region "MODULOS DO POTENCIAL SSD"
    '-- PESQUISAR SUBESTACAO DE DISTRIBUICAO BAIXA TENSAO
    '------------------------------
    Public Sub PesquisarSSDBT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ssdbt" on BD_Bdgd with the shared SegSisDist set. "comp" at
        ' index 10 is flagged "D", alongside "`id`". The média and alta tensão versions below send
        ' the same arrays with a different table name and title.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Segmento do Sistema de Distribuição de Baixa Tensão", Integracao.BD_Bdgd, "ssdbt", pCriterioOpcional, p6_SegSisDist, p7_SegSisDist, p8_SegSisDist)
    End Sub

    '-- PESQUISAR SUBESTACAO DE DISTRIBUICAO MEDIA TENSAO
    '------------------------------
    Public Sub PesquisarSSDMT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ssdmt" with the same SegSisDist arrays and BD_Bdgd database as
        ' PesquisarSSDBT. Only the title's last words and the table name change.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Segmento do Sistema de Distribuição de Média Tensão", Integracao.BD_Bdgd, "ssdmt", pCriterioOpcional, p6_SegSisDist, p7_SegSisDist, p8_SegSisDist)
    End Sub

    '-- PESQUISAR SUBESTACAO DE DISTRIBUICAO ALTA TENSAO
    '------------------------------
    Public Sub PesquisarSSDAT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ssdat" with the same SegSisDist arrays, completing the three
        ' segment searches that share one column set.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Segmento do Sistema de Distribuição de Alta Tensão", Integracao.BD_Bdgd, "ssdat", pCriterioOpcional, p6_SegSisDist, p7_SegSisDist, p8_SegSisDist)
    End Sub

    '-- PESQUISAR PONTO NOTAVEL
    '------------------------------
    Public Sub PesquisarPONNOT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ponnot" on BD_Bdgd with the six-name PontoNotId set. Its columns
        ' are "`id`", "`cod_id`", "dist", "tip_pn", "ds_tponnot" and "descr".
        ' PesquisarPontoNotavel uses the same table and title with 36 columns.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Ponto Notável", Integracao.BD_Bdgd, "ponnot", pCriterioOpcional, p6_PontoNotId, p7_PontoNotId, p8_PontoNotId)
    End Sub

    '-- PESQUISAR CIRCUITO DE MEDIA TENSAO
    '------------------------------
    Public Sub PesquisarCTMT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ctmt" on BD_Bdgd with the seven-name MedTensaoId set. "sub" at
        ' index 3 sits under "Código Ident. Subestação", a column the 58-name MedTensao set does
        ' not have.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Circuito de Média Tensão", Integracao.BD_Bdgd, "ctmt", pCriterioOpcional, p6_MedTensaoId, p7_MedTensaoId, p8_MedTensaoId)
    End Sub

    '-- PESQUISAR CIRCUITO DE ALTA TENSAO
    '------------------------------
    Public Sub PesquisarCircuitoAltaTensao1(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ctat" on BD_Bdgd with the six-name Ctat set, which has "dist" at
        ' index 4, under "Código Distr. ANEEL".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Circuito de Alta Tensão", Integracao.BD_Bdgd, "ctat", pCriterioOpcional, p6_Ctat, p7_Ctat, p8_Ctat)
    End Sub
    ''' <summary>
    ''' PesquisarCircuitoAltaTensao and PesquisarCircuitoAltaTensao1 take identical parameters.
    ''' Overload resolution plays no part here, because the names differ, and each call site is tied
    ''' to the exact name it was written with.
    ''' </summary>
    Public Sub PesquisarCircuitoAltaTensao(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses the same title, database and table as PesquisarCircuitoAltaTensao1,
        ' with the seven-name CtatId set. The leading "`id`" moves "dist" to index 5.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Circuito de Alta Tensão", Integracao.BD_Bdgd, "ctat", pCriterioOpcional, p6_CtatId, p7_CtatId, p8_CtatId)
    End Sub

    '-- PESQUISAR UC DE BAIXA TENSAO
    '---------------------------------------------------------------------
    Public Sub PesquisarUGBT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ugbt" on BD_Bdgd with the shared seventeen-name UniGeradora set.
        ' "pot_inst" at index 15, flagged "D", sits under "Potência Instalada (kW)".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Geradora de Baixa Tensão", Integracao.BD_Bdgd, "ugbt", pCriterioOpcional, p6_UniGeradora, p7_UniGeradora, p8_UniGeradora)
    End Sub

    '-- PESQUISAR UC DE MEDIA TENSAO
    '---------------------------------------------------------------------
    Public Sub PesquisarUGMT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ugmt" with the same UniGeradora arrays as the baixa tensão
        ' search. Only the table and title change.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Geradora de Média Tensão", Integracao.BD_Bdgd, "ugmt", pCriterioOpcional, p6_UniGeradora, p7_UniGeradora, p8_UniGeradora)
    End Sub

    '-- PESQUISAR UC DE ALTA TENSAO
    '---------------------------------------------------------------------
    Public Sub PesquisarUGAT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "ugat" with the same UniGeradora arrays, the third of the three
        ' generating-unit searches built on one column set.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Geradora de Alta Tensão", Integracao.BD_Bdgd, "ugat", pCriterioOpcional, p6_UniGeradora, p7_UniGeradora, p8_UniGeradora)
    End Sub

#End Region

#Region "MODULOS DO POTENCIAL SED"
    '-- PESQUISAR UC COM RECURSOS DE GERACAO BAIXA TENSAO
    '------------------------------
    Public Sub PesquisarUNCRBT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
    End Sub

    '-- PESQUISAR UC COM RECURSOS DE GERACAO MEDIA TENSAO
    '------------------------------
    Public Sub PesquisarUNCRMT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
    End Sub

    '-- PESQUISAR UC COM RECURSOS DE GERACAO ALTA TENSAO
    '------------------------------
    Public Sub PesquisarUNCRAT(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
    End Sub

    '-- PESQUISAR TIPO NUMERO FASE DE CONEXAO
    '------------------------------
    Public Sub PesquisarTFASCON(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tfascon" on BD_Dda_Nss with the five-column DDA tfascon arrays,
        ' whose values "`quant_fios`" and "`fases`" sit at 2 and 3. PesquisarFasesConexao shows
        ' the same table and title with the four-name FaseConexao set.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Fases de Conexão", Integracao.BD_Dda_Nss, "tfascon", pCriterioOpcional, p6_dda_colunas_tfascon, p7_dda_colunas_tfascon, p8_dda_colunas_tfascon)
    End Sub

    '-- PESQUISAR TIPO SITUACAO DE ATIVACAO GERACAO
    '------------------------------
    Public Sub PesquisarTSITATI(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tsitati" on BD_Dda_Nss with the padrão 1 arrays. Its title,
        ' "Pesquisar Situação de Ativação", is the same as PesquisarSituacaoAtivacao's, which uses
        ' the SitAtiv set on the same table.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Situação de Ativação", Integracao.BD_Dda_Nss, "tsitati", pCriterioOpcional, p6_dda_colunas_padrao_1, p7_dda_colunas_padrao_1, p8_dda_colunas_padrao_1)
    End Sub

    '-- PESQUISAR TIPO UNIDADE
    '------------------------------
    Public Sub PesquisarTUNI(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
    End Sub

    '-- PESQUISAR TIPO POTENCIA REATIVA
    '------------------------------
    Public Sub PesquisarTPOTRTV(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
    End Sub

    '-- PESQUISAR UNIDADE TRANSFORMADORA DE DISTRIBUICAO
    '------------------------------
    Public Sub PesquisarUNTRD(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "untrd" on BD_Bdgd with the six-name TransDistId set. "dist",
        ' "sub" and "ds_sub" sit at 2 to 4, in that order.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Transformadora de Distribuição", Integracao.BD_Bdgd, "untrd", pCriterioOpcional, p6_TransDistId, p7_TransDistId, p8_TransDistId)
    End Sub

    '-- PESQUISAR UNIDADE TRANSFORMADORA DE SUBESTACAO
    '------------------------------
    Public Sub PesquisarUNTRS(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "untrs" on BD_Bdgd with the six-name TransSubId set. Its order is
        ' "sub", "ds_sub", "dist" at 2 to 4, not the TransDistId order.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Unidade Transformadora de Subestação", Integracao.BD_Bdgd, "untrs", pCriterioOpcional, p6_TransSubId, p7_TransSubId, p8_TransSubId)
    End Sub
    '-- PESQUISAR SUB
    '------------------------------
    Public Sub PesquisarSUB(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "sub" on BD_Bdgd with the five-name SubId set. "nom" at index 2
        ' sits under "Nome da Subestação", and "dist" at 3 under "Código ANEEL".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Subestação", Integracao.BD_Bdgd, "sub", pCriterioOpcional, p6_SubId, p7_SubId, p8_SubId)
    End Sub
    '-- PESQUISAR TARE
    '------------------------------
    Public Sub PesquisarTARE(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tare" on BD_Dda_Nss with the padrão 1 arrays. It gives the same
        ' result shape as Pesquisar_DDA_Tabela_Padrao_1 called for "tare" with the title
        ' "Pesquisar Área de Localização".
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Área de Localização", Integracao.BD_Dda_Nss, "tare", pCriterioOpcional, p6_dda_colunas_padrao_1, p7_dda_colunas_padrao_1, p8_dda_colunas_padrao_1)
    End Sub
    '-- PESQUISAR TPOS
    '------------------------------
    Public Sub PesquisarTPOS(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "tpos" on BD_Dda_Nss with the padrão 1 arrays. The title
        ' "Pesquisar Posse" is the one PesquisarPosse uses with the two-field posse set.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Posse", Integracao.BD_Dda_Nss, "tpos", pCriterioOpcional, p6_dda_colunas_padrao_1, p7_dda_colunas_padrao_1, p8_dda_colunas_padrao_1)
    End Sub
    '-- PESQUISAR SEGCON
    '------------------------------
    Public Sub PesquisarSEGCON(pFormOrigem As Form, ByVal pMetodoOrigem As String, Optional pCriterioOpcional As String = "")
        ' This search uses table "segcon" on BD_Bdgd with the eight-name SegCondutorId set.
        ' "geom_cab" and "form_cab" at 3 and 5 hold the codes that PesquisarTipoGeometriaCabo and
        ' PesquisarTipoFormacaoCabo look up.
        AbrirPesquisa(pFormOrigem, pMetodoOrigem, "Pesquisar Segmento Condutor", Integracao.BD_Bdgd, "segcon", pCriterioOpcional, p6_SegCondutorId, p7_SegCondutorId, p8_SegCondutorId)
    End Sub
#End Region

#End Region


End Module
