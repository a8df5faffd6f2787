-- Stand-in for the Mille patient records (another program's ODBC data source): the table FormPaz reads.
CREATE TABLE IF NOT EXISTS pazienti (
  id INTEGER PRIMARY KEY,
  cognome VARCHAR(50),
  nome VARCHAR(50),
  resid_indi VARCHAR(80),
  resid_civico VARCHAR(10),
  comu_resid VARCHAR(50),
  resid_pro VARCHAR(2),
  codice_fiscale VARCHAR(16),
  comune_di_nascita VARCHAR(50),
  provincia_nascita VARCHAR(2),
  nascita DATE
);
