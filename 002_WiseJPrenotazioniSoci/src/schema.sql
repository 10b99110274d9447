-- Tables of WiseJPrenotazioniSoci, with the demo user. PASS holds "salt:hash", the PBKDF2 hash
-- that Estensioni.ToPasswordHash makes of the password.
CREATE TABLE IF NOT EXISTS UTENTI (
    id INT AUTO_INCREMENT PRIMARY KEY,
    UTENTE VARCHAR(50) NOT NULL,
    PASS VARCHAR(100) NOT NULL,
    descrizione VARCHAR(100) NOT NULL,
    codcliente INT NOT NULL,
    accesso DATETIME NULL
);

CREATE TABLE IF NOT EXISTS ANASOCI (
    IDSOCIO INT AUTO_INCREMENT PRIMARY KEY,
    CODCLIENTE INT NOT NULL,
    NOMINATIVO VARCHAR(100) NOT NULL,
    cag VARCHAR(20) NULL,
    indirizzo VARCHAR(100) NOT NULL,
    cap VARCHAR(5) NOT NULL,
    localita VARCHAR(50) NOT NULL,
    pr VARCHAR(2) NOT NULL,
    datanascita DATE NULL,
    carica INT NULL,
    PIVA VARCHAR(16) NULL,
    totazi INT NOT NULL DEFAULT 0,
    stsoci VARCHAR(20) NOT NULL
);

CREATE TABLE IF NOT EXISTS CARICA (
    CODTAB INT PRIMARY KEY,
    DESCRI VARCHAR(50) NOT NULL
);

-- A database made while passwords were kept as plain text gets the wider column and the demo hash.
ALTER TABLE UTENTI MODIFY PASS VARCHAR(100) NOT NULL;
INSERT INTO UTENTI (id, UTENTE, PASS, descrizione, codcliente) VALUES (1, 'demo', 'Scsxvpy5gghDzMa3m5ilSQ==:kHWEo9g9pPgghr+IQEmyiIKvEgc9rCZMlXujbpxq5oo=', 'Utente demo', 1)
    ON DUPLICATE KEY UPDATE PASS = VALUES(PASS);
