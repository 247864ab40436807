-- Schema of resol.mdb (a SQLite file here): the tables and columns the program's SQL names.

CREATE TABLE Configuracao (Numero_quateirao REAL, Pot_Residencia REAL, Pot_Comercio REAL, GLP_Residencia REAL, GLP_Comercio REAL, Pot_Geladeira REAL, Pot_Microondas REAL, Pot_Fluorescente REAL, Pot_Incandescente REAL, Pot_Ar_Parede REAL, Pot_Ar_Split REAL, Pot_Ventilador REAL, Pot_Chuveiro REAL, Pot_Torneira REAL, Pot_Aquecedor REAL, Pot_Aerador REAL);
CREATE TABLE Const_Reaproveitamento (uni_Dreno REAL, uni_Tubulacao REAL, uni_Compressao REAL, uni_Gasometro REAL, uni_Queimador REAL, uni_Transporte REAL, uni_H2o REAL, uni_H2s REAL, uni_Co2 REAL);
CREATE TABLE Const_Gas (ad_coccao REAL, novo_coccao REAL, ad_caldeira REAL, novo_caldeira REAL, ad_veicular REAL, novo_veicular REAL, ad_iluminacao REAL, novo_iluminacao REAL, ad_chorume REAL, novo_chorume REAL);
CREATE TABLE Const_Eletricidade (uni_grupo_nacional REAL, uni_grupo_diesel REAL, uni_gas_importado REAL, uni_micro_turbina REAL, uni_turbina_gas REAL);
CREATE TABLE Projeto (Codigo_Unid INTEGER PRIMARY KEY AUTOINCREMENT, Nome TEXT, Endereco TEXT, Cidade TEXT, Estado TEXT, Foto_Unidade TEXT, Pic_Unidade BLOB, Foto_Municipio TEXT, Pic_Municipio BLOB, Area REAL, Bairro TEXT, Industria TEXT, Gasoduto TEXT);
CREATE TABLE Contato (Codigo_Unid INTEGER, Cont_Nome TEXT, Cont_Cargo TEXT, Cont_Email TEXT, Cont_Rua TEXT, Cont_Cidade TEXT, Cont_Estado TEXT, Cont_Cep TEXT, Cont_Tel_Comercial TEXT, Cont_Tel_Celular TEXT);
CREATE TABLE Foto (Codigo_Unid INTEGER, Foto TEXT, Legenda TEXT);
CREATE TABLE Tipo_Tratamento (Cod_Unid INTEGER, Tratamento TEXT, Tipo TEXT, Capacidade TEXT, Potencia TEXT);
CREATE TABLE Vazao_ETE (Cod_Unid INTEGER, Mes TEXT, Vazao REAL);
CREATE TABLE Vazao_Aterro (Cod_Unid INTEGER, Ano INTEGER, Vazao TEXT, Vazao_H TEXT);
CREATE TABLE Potencia_Aterro (Cod_Unid INTEGER, Ano INTEGER, Potencia_Fornecida TEXT, Potencia_Util TEXT, Potencia_Btu TEXT);
CREATE TABLE Constantes (Cod_Unid INTEGER, Ano_Inicial REAL, Ano_Final REAL, Ano_Final_Calculo REAL, Emp_Consultor TEXT, Consultor TEXT, Diametro REAL, Tam_Tubulacao REAL, Fluxo_Residuo REAL, Resd_Aterrado REAL, Cap_Massica REAL, Num_Dreno REAL, Potencial_Geracao_Met REAL, Cons_Media_Deposicao_RS_Anual REAL, Fracao_Metano REAL, Pop_atend REAL, Tx_Cres_Pop REAL, Tx_Geracao REAL, Tx_Coleta REAL, Tx_Eficiencia_coleta REAL, Bio_ele_int REAL, Bio_ele_ext REAL, Bio_ele_venda REAL, Bio_gas_int REAL, Bio_gas_ext REAL, Bio_gas_venda REAL, Utilizacao_Consumo_ELE_Gas REAL, ano_inicial_car REAL, ano_final_car REAL, ano_final_energia_eletricia REAL, Valor_Credito_Carbono REAL, rend REAL);
CREATE TABLE Resumo (Cod INTEGER, coleta REAL, h2s REAL, h2o REAL, co2 REAL, compressao REAL, gasoduto REAL, gasometro REAL, queimador REAL, equip_gas REAL, equip_ele REAL, inv_ele REAL, inv_gas REAL, custo_ele REAL, custo_gas REAL, credito_queima REAL, credito_ele REAL, total_ch4_t REAL, total_ch4_m REAL, total_co2 REAL, pot_util REAL, periodo REAL);
CREATE TABLE Grafico_Analise (Cod INTEGER, m_CH4_ele REAL, m_CH4_gas REAL, inv_ele REAL, inv_gas REAL, coleta REAL, purificacao REAL, compressao REAL, gasoduto REAL, gasometro REAL, queimador REAL, uso_ele REAL, uso_gas REAL);
CREATE TABLE Carbono_Grafico (Cod INTEGER, Ano INTEGER, Reais TEXT, Vazao TEXT);
CREATE TABLE dscoleta (cod INTEGER, Numero_dreno REAL, preco_dreno REAL, parcial_dreno REAL, tamanho_tubulacao REAL, preco_tubulacao REAL, parcial_tubulacao REAL, total REAL);
CREATE TABLE dsGasometro (Cod INTEGER, Volume_Gaso REAL, Custo_Gaso REAL);
CREATE TABLE Registro_Foto_Aterro (Codigo INTEGER PRIMARY KEY AUTOINCREMENT, Num_Cod INTEGER, Num_Foto INTEGER, FileName TEXT, Picture BLOB, Legenda TEXT);
CREATE TABLE Registro_Foto_Aterro_Viz (Codigo INTEGER PRIMARY KEY AUTOINCREMENT, Num_Cod INTEGER, Num_Foto INTEGER, FileName TEXT, Picture BLOB, Legenda TEXT);
CREATE TABLE Estados (Codigo_UF INTEGER PRIMARY KEY, Sigla TEXT);
CREATE TABLE Municipios (Codigo_UF INTEGER, Nome_Municipio TEXT);
INSERT INTO Estados VALUES (11,'RO'),(12,'AC'),(13,'AM'),(14,'RR'),(15,'PA'),(16,'AP'),(17,'TO'),(21,'MA'),(22,'PI'),(23,'CE'),(24,'RN'),(25,'PB'),(26,'PE'),(27,'AL'),(28,'SE'),(29,'BA'),(31,'MG'),(32,'ES'),(33,'RJ'),(35,'SP'),(41,'PR'),(42,'SC'),(43,'RS'),(50,'MS'),(51,'MT'),(52,'GO'),(53,'DF');
INSERT INTO Municipios VALUES (11,'Porto Velho'),(12,'Rio Branco'),(13,'Manaus'),(14,'Boa Vista'),(15,'Belém'),(16,'Macapá'),(17,'Palmas'),(21,'São Luís'),(22,'Teresina'),(23,'Fortaleza'),(24,'Natal'),(25,'João Pessoa'),(26,'Recife'),(27,'Maceió'),(28,'Aracaju'),(29,'Salvador'),(31,'Belo Horizonte'),(32,'Vitória'),(33,'Rio de Janeiro'),(35,'São Paulo'),(41,'Curitiba'),(42,'Florianópolis'),(43,'Porto Alegre'),(50,'Campo Grande'),(51,'Cuiabá'),(52,'Goiânia'),(53,'Brasília'),(35,'Campinas'),(35,'Santos'),(35,'São José dos Campos'),(33,'Niterói'),(31,'Uberlândia'),(41,'Londrina'),(43,'Caxias do Sul'),(42,'Joinville'),(29,'Feira de Santana'),(26,'Olinda');
