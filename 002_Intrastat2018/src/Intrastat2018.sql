-- The tables of the program's database. The previous year's database has the same Anagrafiche
-- and ANA_CLI_FOR, so this file makes one too.
CREATE TABLE Release (
    ID INTEGER PRIMARY KEY,
    Major TEXT,
    Minor TEXT,
    Revision TEXT
);

CREATE TABLE Anagrafiche (
    CodiceAna TEXT,
    RagioneSociale TEXT,
    Nome TEXT,
    CodiceFiscale TEXT,
    PartitaIVASigla TEXT,
    PartitaIVA TEXT,
    Persona TEXT,
    Comune TEXT,
    Provincia TEXT,
    Sesso TEXT,
    ComuneNascita TEXT,
    ProvinciaNascita TEXT,
    DataNascita DATETIME,
    DelegatoRagioneSociale TEXT,
    DelegatoPartitaIVASigla TEXT,
    DelegatoPartitaIVA TEXT,
    CodiceUA TEXT,
    SezioneDoganale TEXT,
    ProgressivoSede TEXT
);

CREATE TABLE ANA_CLI_FOR (
    CODICESTATO TEXT,
    CODICEIVA TEXT,
    DENOMINAZIONE TEXT
);

CREATE TABLE CODICE_SERVIZIO (
    CODICE TEXT,
    DESCRIZIONE TEXT
);
