-- PontBascule database schema for SQLite, standing in for the Access database (Pont_be).
-- The OleDb stand-in (stubs/OleDb) opens the file named by the connection string's Data Source;
-- the start and the tests build that file from this script, run as one batch.
-- Tables hold the columns the program reads and writes; the R_... views are what the typed
-- DataSets and their TableAdapters read. Column types: INTEGER (Access Long), DOUBLE, TEXT,
-- BOOLEAN (Yes/No, stored 0/1) and DATETIME (stored as ISO text); numbers and Yes/No default
-- to 0 as in Access. Only the rows the start and the weighing screen need are seeded.

CREATE TABLE Pesee (
    CodePesee INTEGER PRIMARY KEY AUTOINCREMENT,
    CodeUsine TEXT,
    Barcode TEXT,
    Campagne TEXT,
    Immatriculation TEXT,
    Chauffeur TEXT,
    DateP1 DATETIME,
    Poids1 INTEGER DEFAULT 0,
    heureP1 DATETIME,
    DateP2 DATETIME,
    heureP2 DATETIME,
    DateDure1 DATETIME,
    DateDure2 DATETIME,
    Dure TEXT,
    Poids2 INTEGER DEFAULT 0,
    Peseur TEXT,
    Peseur2 TEXT,
    Mouvement TEXT,
    Provenance TEXT,
    Destination TEXT,
    Fournisseur TEXT,
    Client INTEGER DEFAULT 0,
    Produit TEXT,
    Emballage TEXT,
    cnsment TEXT,
    NSD2 INTEGER DEFAULT 0,
    NSC2 INTEGER DEFAULT 0,
    NSR2 INTEGER DEFAULT 0,
    Refac2 INTEGER DEFAULT 0,
    NSA INTEGER DEFAULT 0,
    PN2 INTEGER DEFAULT 0,
    PNA2 INTEGER DEFAULT 0,
    PB2 INTEGER DEFAULT 0,
    P_declare INTEGER DEFAULT 0,
    PNet INTEGER DEFAULT 0,
    PNet_ContA INTEGER DEFAULT 0,
    PNet_ContB INTEGER DEFAULT 0,
    ecart INTEGER DEFAULT 0,
    PoidsEmb DOUBLE DEFAULT 0,
    PoidsEmbA INTEGER DEFAULT 0,
    PoidsEmbB INTEGER DEFAULT 0,
    Transporteur TEXT,
    Refoulé BOOLEAN DEFAULT 0,
    Remorque TEXT,
    NbreCont INTEGER DEFAULT 0,
    Conteneur INTEGER DEFAULT 0,
    ConteneurA TEXT,
    Tare_ContA INTEGER DEFAULT 0,
    Tare_Sac_ContA INTEGER DEFAULT 0,
    NS_ContA INTEGER DEFAULT 0,
    ConteneurB TEXT,
    Tare_ContB INTEGER DEFAULT 0,
    Tare_Sac_ContB INTEGER DEFAULT 0,
    NS_ContB INTEGER DEFAULT 0,
    Tare_Cont TEXT,
    N_Lot TEXT,
    N_Ticket TEXT,
    TarePal INTEGER DEFAULT 0,
    TareCont INTEGER DEFAULT 0,
    imprime BOOLEAN DEFAULT 0,
    Sockage BOOLEAN DEFAULT 0,
    Empotage BOOLEAN DEFAULT 0,
    Fumication BOOLEAN DEFAULT 0,
    ReUsinage BOOLEAN DEFAULT 0,
    PrixduJour INTEGER DEFAULT 0,
    MontantPaye INTEGER DEFAULT 0,
    Type INTEGER DEFAULT 0,
    Site TEXT,
    Ref_Piece TEXT,
    Observations TEXT,
    NatureProduit TEXT,
    NatureOrigine TEXT,
    dmv DATETIME,
    Refac1 INTEGER DEFAULT 0,
    NbSacsSains INTEGER DEFAULT 0,
    NbSacsDechires INTEGER DEFAULT 0,
    NbSacsRecond INTEGER DEFAULT 0,
    Exportateur TEXT,
    Ref_Payement TEXT,
    Conformite TEXT,
    Acceptation TEXT,
    EUDR BOOLEAN DEFAULT 0
);

CREATE TABLE PeseeAnalyseCacao (
    CodePesee INTEGER PRIMARY KEY,
    NumeroAnalyse TEXT,
    DateAnalyse TEXT,
    CodeEchantillon TEXT,
    CCQ TEXT,
    Humidite DOUBLE DEFAULT 0,
    Grainnage DOUBLE DEFAULT 0,
    Mat_Etrangeres DOUBLE DEFAULT 0,
    Brisures DOUBLE DEFAULT 0,
    Moisies DOUBLE DEFAULT 0,
    Ardoises DOUBLE DEFAULT 0,
    Mitees DOUBLE DEFAULT 0,
    Germees DOUBLE DEFAULT 0,
    Plates DOUBLE DEFAULT 0,
    Defectueux DOUBLE DEFAULT 0,
    Violettes DOUBLE DEFAULT 0,
    Refaction DOUBLE DEFAULT 0,
    Grade TEXT,
    Conformite TEXT,
    Acceptation TEXT,
    Grabots DOUBLE DEFAULT 0,
    Dechets DOUBLE DEFAULT 0
);

CREATE TABLE PeseeAnalyseCafe (
    CodePesee INTEGER PRIMARY KEY,
    NumeroAnalyse TEXT,
    DateAnalyse TEXT,
    CodeEchantillon TEXT,
    CCQ TEXT,
    Humidite TEXT,
    GrainsNoirs TEXT,
    GrainsDemiSombres TEXT,
    GrainsSombres TEXT,
    GrainsIndesirables TEXT,
    GrainsSpongieux TEXT,
    GrainsImmatures TEXT,
    GrainsScolytes TEXT,
    Brisures TEXT,
    TotalHorsNormes TEXT,
    MicroBrisures TEXT,
    Parches TEXT,
    Cerises TEXT,
    DemiCerises TEXT,
    Coques TEXT,
    Peaux TEXT,
    MatieresEtrangeres TEXT,
    TotalDechet TEXT,
    CafeVert TEXT,
    Tamis18 TEXT,
    Tamis16 TEXT,
    Tamis14 TEXT,
    Tamis12 TEXT,
    Tamis10 TEXT,
    TamisBase TEXT,
    G0 TEXT,
    G1 TEXT,
    G2 TEXT,
    G3 TEXT,
    G4 TEXT,
    HN TEXT,
    Refaction TEXT,
    Conformite TEXT,
    Acceptation TEXT,
    Certifie TEXT,
    Grade TEXT
);

CREATE TABLE PeseeEmpotage (
    CodePesee INTEGER PRIMARY KEY,
    Port TEXT,
    Acconier TEXT,
    Navire TEXT,
    Destination_Nav TEXT,
    NumeroFO TEXT,
    NumeroLivraison TEXT,
    NumeroDossier TEXT,
    NumeroPlombA TEXT,
    NumeroOt TEXT,
    NumeroBooking TEXT,
    AnneeRecolte TEXT,
    ConteneurA_Nav TEXT,
    ConteneurB_Nav TEXT,
    TareContA TEXT,
    TareContB TEXT,
    NumeroPlombB TEXT,
    NumeroLot TEXT,
    SacsRecond INTEGER DEFAULT 0,
    SacsHumide INTEGER DEFAULT 0,
    TareSacsRecond DOUBLE DEFAULT 0,
    Transitaire TEXT,
    CieMaritime TEXT,
    LibelleCieMaritime TEXT,
    NomAgent TEXT,
    tra_habillage TEXT,
    AutresTare TEXT,
    DateEdition DATETIME,
    Exportateur TEXT
);
CREATE TABLE Entete (
    Dénomitation TEXT,
    BoitePostale TEXT,
    Téléphone INTEGER,
    Fax INTEGER,
    email TEXT,
    Logo TEXT,
    Basdepage TEXT
);

CREATE TABLE Produits (
    codeproduit TEXT PRIMARY KEY,
    Label TEXT
);

CREATE TABLE Emballages (
    Emballage_ID INTEGER PRIMARY KEY,
    Emballage TEXT,
    pem DOUBLE DEFAULT 0
);

CREATE TABLE Fournisseurs (
    CodeFournisseur TEXT PRIMARY KEY,
    IdFournisseur TEXT,
    Selection BOOLEAN DEFAULT 0,
    [Raison Sociale] TEXT,
    Adresse TEXT,
    Tel TEXT,
    DEPARTEMENT TEXT,
    N_CC TEXT,
    Ville TEXT,
    Agrement TEXT,
    Code_CCC TEXT,
    Banque TEXT,
    Mode_Payement TEXT,
    C_Bic DOUBLE DEFAULT 0
);

CREATE TABLE Clients (
    Code_Client INTEGER PRIMARY KEY,
    nomclient TEXT,
    CodeClient TEXT
);

CREATE TABLE Exportateurs (
    CodeExp TEXT PRIMARY KEY,
    Id_Exportateur TEXT,
    Localisation TEXT,
    NomLong TEXT
);

CREATE TABLE Transporteurs (
    idTransporteur TEXT PRIMARY KEY
);

CREATE TABLE Vehicules (
    Immatriculation TEXT PRIMARY KEY
);

CREATE TABLE Chauffeurs (
    [N°] INTEGER PRIMARY KEY AUTOINCREMENT,
    Chauffeur TEXT
);

CREATE TABLE Localites (
    Codelocalité INTEGER PRIMARY KEY AUTOINCREMENT,
    Localité TEXT
);

CREATE TABLE CieMaritime (
    ID INTEGER PRIMARY KEY,
    CieMaritime TEXT
);

-- One row per counter, named by fpbNouveauNumero's first argument ("Pesee"). AnneeEnCours is the
-- campaign as two two-digit years (2627 for 2026/2027); the start moves it on each October and
-- sets DerniereValeur back to 0.
CREATE TABLE Compteur (
    NomTable TEXT PRIMARY KEY,
    AnneeEnCours INTEGER DEFAULT 0,
    DerniereValeur INTEGER DEFAULT 0
);

CREATE TABLE EntreePB (
    LeBe TEXT,
    LePoids INTEGER DEFAULT 0,
    PoidsSacs DOUBLE DEFAULT 0,
    NbreSacs INTEGER DEFAULT 0,
    LaDate DATETIME,
    Produit TEXT,
    Camion TEXT
);

CREATE TABLE Profils (
    profil TEXT PRIMARY KEY,
    Pesee BOOLEAN DEFAULT 0,
    Reediter BOOLEAN DEFAULT 0,
    stat BOOLEAN DEFAULT 0,
    param BOOLEAN DEFAULT 0,
    acces BOOLEAN DEFAULT 0,
    Ports BOOLEAN DEFAULT 0,
    Analyses BOOLEAN DEFAULT 0,
    Reglement BOOLEAN DEFAULT 0,
    Correction BOOLEAN DEFAULT 0,
    SupprimerPesee BOOLEAN DEFAULT 0,
    CreerFournisseur BOOLEAN DEFAULT 0,
    CreerClient BOOLEAN DEFAULT 0,
    CreerExp BOOLEAN DEFAULT 0,
    InfoUsine BOOLEAN DEFAULT 0
);

CREATE TABLE `user` (
    nomut TEXT PRIMARY KEY,
    motpasse TEXT,
    question TEXT,
    reponse TEXT,
    legroupe TEXT
);

CREATE TABLE etatconnexion (
    nomut TEXT,
    EdStatut TEXT
);

CREATE VIEW R_Ticket_DORTEZO AS
SELECT Pesee.CodePesee, Pesee.CodeUsine, Pesee.Barcode, Pesee.Campagne, Pesee.Immatriculation,
       Pesee.Chauffeur, Pesee.DateP1, Pesee.Poids1, Pesee.heureP1, Pesee.DateP2, Pesee.heureP2,
       Pesee.DateDure1, Pesee.DateDure2, Pesee.Dure, Pesee.Poids2, Pesee.Peseur, Pesee.Peseur2,
       Pesee.Mouvement, Pesee.Provenance, Pesee.Destination, Pesee.Fournisseur, Pesee.Client, Pesee.Produit,
       Pesee.Emballage, Pesee.cnsment, Pesee.NSD2, Pesee.NSC2, Pesee.NSR2, Pesee.Refac2, Pesee.NSA,
       Pesee.PN2, Pesee.PNA2, Pesee.PB2, Pesee.P_declare, Pesee.PNet, Pesee.PNet_ContA, Pesee.PNet_ContB,
       Pesee.ecart, Pesee.PoidsEmb, Pesee.PoidsEmbA, Pesee.PoidsEmbB, Pesee.Transporteur, Pesee.Refoulé,
       Pesee.Remorque, Pesee.NbreCont, Pesee.Conteneur, Pesee.ConteneurA, Pesee.Tare_ContA,
       Pesee.Tare_Sac_ContA, Pesee.NS_ContA, Pesee.ConteneurB, Pesee.Tare_ContB, Pesee.Tare_Sac_ContB,
       Pesee.NS_ContB, Pesee.Tare_Cont, Pesee.N_Lot, Pesee.N_Ticket, Pesee.TarePal, Pesee.TareCont,
       Pesee.imprime, Pesee.Sockage, Pesee.Empotage, Pesee.Fumication, Pesee.ReUsinage, Pesee.PrixduJour,
       Pesee.MontantPaye, Pesee.Type, Pesee.Site, PeseeAnalyseCacao.NumeroAnalyse,
       PeseeAnalyseCacao.DateAnalyse, PeseeAnalyseCacao.CodeEchantillon, PeseeAnalyseCacao.CCQ,
       PeseeAnalyseCacao.Humidite, PeseeAnalyseCacao.Grainnage, PeseeAnalyseCacao.Mat_Etrangeres,
       PeseeAnalyseCacao.Brisures, PeseeAnalyseCacao.Moisies, PeseeAnalyseCacao.Ardoises,
       PeseeAnalyseCacao.Mitees, PeseeAnalyseCacao.Germees, PeseeAnalyseCacao.Plates,
       PeseeAnalyseCacao.Defectueux, PeseeAnalyseCacao.Violettes, PeseeAnalyseCacao.Refaction,
       PeseeAnalyseCacao.Grade, PeseeAnalyseCacao.Conformite, PeseeAnalyseCacao.Acceptation,
       Entete.Dénomitation, Entete.BoitePostale, Entete.Téléphone, Entete.Fax, Entete.email, Entete.Logo,
       Entete.Basdepage, Produits.codeproduit, Produits.Label, Fournisseurs.CodeFournisseur,
       Fournisseurs.IdFournisseur, Fournisseurs.Selection, Fournisseurs.[Raison Sociale],
       Fournisseurs.Adresse, Fournisseurs.Tel, Fournisseurs.DEPARTEMENT, Fournisseurs.N_CC,
       Fournisseurs.Ville, Fournisseurs.Agrement, Fournisseurs.Code_CCC, Clients.Code_Client,
       Clients.nomclient, Exportateurs.Id_Exportateur, Exportateurs.Localisation, Exportateurs.NomLong,
       Exportateurs.CodeExp, Pesee.Ref_Piece, Pesee.Observations, Pesee.NatureProduit, Pesee.NatureOrigine,
       Pesee.dmv, PeseeEmpotage.NumeroLot, Pesee.Refac1, PeseeAnalyseCacao.Grabots,
       PeseeAnalyseCacao.Dechets, Pesee.NbSacsSains, Pesee.NbSacsDechires, Pesee.NbSacsRecond
FROM Pesee
LEFT JOIN Entete ON 1 = 1
LEFT JOIN Produits ON Produits.codeproduit = Pesee.Produit
LEFT JOIN Fournisseurs ON Fournisseurs.CodeFournisseur = Pesee.Fournisseur
LEFT JOIN Clients ON Clients.Code_Client = Pesee.Client
LEFT JOIN Exportateurs ON Exportateurs.CodeExp = Pesee.Exportateur
LEFT JOIN PeseeAnalyseCacao ON PeseeAnalyseCacao.CodePesee = Pesee.CodePesee
LEFT JOIN PeseeEmpotage ON PeseeEmpotage.CodePesee = Pesee.CodePesee;

CREATE VIEW R_Ticket_DORTEZO_CCC AS
SELECT Pesee.CodePesee, Pesee.CodeUsine, Pesee.Barcode, Pesee.Campagne, Pesee.Immatriculation,
       Pesee.Chauffeur, Pesee.DateP1, Pesee.Poids1, Pesee.heureP1, Pesee.DateP2, Pesee.heureP2,
       Pesee.DateDure1, Pesee.DateDure2, Pesee.Dure, Pesee.Poids2, Pesee.Peseur, Pesee.Peseur2,
       Pesee.Mouvement, Pesee.Provenance, Pesee.Destination, Pesee.Fournisseur, Pesee.Client, Pesee.Produit,
       Pesee.Emballage, Pesee.cnsment, Pesee.NSD2, Pesee.NSC2, Pesee.NSR2, Pesee.Refac2, Pesee.NSA,
       Pesee.PN2, Pesee.PNA2, Pesee.PB2, Pesee.P_declare, Pesee.PNet, Pesee.PNet_ContA, Pesee.PNet_ContB,
       Pesee.ecart, Pesee.PoidsEmb, Pesee.PoidsEmbA, Pesee.PoidsEmbB, Pesee.Transporteur, Pesee.Refoulé,
       Pesee.Remorque, Pesee.NbreCont, Pesee.Conteneur, Pesee.ConteneurA, Pesee.Tare_ContA,
       Pesee.Tare_Sac_ContA, Pesee.NS_ContA, Pesee.ConteneurB, Pesee.Tare_ContB, Pesee.Tare_Sac_ContB,
       Pesee.NS_ContB, Pesee.Tare_Cont, Pesee.N_Lot, Pesee.N_Ticket, Pesee.TarePal, Pesee.TareCont,
       Pesee.imprime, Pesee.Sockage, Pesee.Empotage, Pesee.Fumication, Pesee.ReUsinage, Pesee.PrixduJour,
       Pesee.MontantPaye, Pesee.Type, Pesee.Site, PeseeAnalyseCacao.NumeroAnalyse,
       PeseeAnalyseCacao.DateAnalyse, PeseeAnalyseCacao.CodeEchantillon, PeseeAnalyseCacao.CCQ,
       PeseeAnalyseCacao.Humidite, PeseeAnalyseCacao.Grainnage, PeseeAnalyseCacao.Mat_Etrangeres,
       PeseeAnalyseCacao.Brisures, PeseeAnalyseCacao.Moisies, PeseeAnalyseCacao.Ardoises,
       PeseeAnalyseCacao.Mitees, PeseeAnalyseCacao.Germees, PeseeAnalyseCacao.Plates,
       PeseeAnalyseCacao.Defectueux, PeseeAnalyseCacao.Violettes, PeseeAnalyseCacao.Refaction,
       PeseeAnalyseCacao.Grade, PeseeAnalyseCacao.Conformite, PeseeAnalyseCacao.Acceptation,
       Entete.Dénomitation, Entete.BoitePostale, Entete.Téléphone, Entete.Fax, Entete.email, Entete.Logo,
       Entete.Basdepage, Produits.codeproduit, Produits.Label, Fournisseurs.CodeFournisseur,
       Fournisseurs.IdFournisseur, Fournisseurs.Selection, Fournisseurs.[Raison Sociale],
       Fournisseurs.Adresse, Fournisseurs.Tel, Fournisseurs.DEPARTEMENT, Fournisseurs.N_CC,
       Fournisseurs.Ville, Fournisseurs.Agrement, Fournisseurs.Code_CCC, Clients.Code_Client,
       Clients.nomclient, Exportateurs.Id_Exportateur, Exportateurs.Localisation, Exportateurs.NomLong,
       Exportateurs.CodeExp, Fournisseurs.Banque, Pesee.Ref_Payement, Fournisseurs.Mode_Payement,
       Fournisseurs.C_Bic, Pesee.PrixduJour AS Prix_Paye, Pesee.MontantPaye AS Montant_Paye
FROM Pesee
LEFT JOIN Entete ON 1 = 1
LEFT JOIN Produits ON Produits.codeproduit = Pesee.Produit
LEFT JOIN Fournisseurs ON Fournisseurs.CodeFournisseur = Pesee.Fournisseur
LEFT JOIN Clients ON Clients.Code_Client = Pesee.Client
LEFT JOIN Exportateurs ON Exportateurs.CodeExp = Pesee.Exportateur
LEFT JOIN PeseeAnalyseCacao ON PeseeAnalyseCacao.CodePesee = Pesee.CodePesee;

CREATE VIEW R_Ticket_VELVEVIA AS
SELECT Pesee.CodePesee, Pesee.CodeUsine, Pesee.Barcode, Pesee.Campagne, Pesee.Immatriculation,
       Pesee.Chauffeur, Pesee.DateP1, Pesee.Poids1, Pesee.heureP1, Pesee.DateP2, Pesee.heureP2,
       Pesee.DateDure1, Pesee.DateDure2, Pesee.Dure, Pesee.Poids2, Pesee.Peseur, Pesee.Peseur2,
       Pesee.Mouvement, Pesee.Provenance, Pesee.Destination, Pesee.Fournisseur, Pesee.Client, Pesee.Produit,
       Pesee.Emballage, Pesee.cnsment, Pesee.NSD2, Pesee.NSC2, Pesee.NSR2, Pesee.Refac2, Pesee.NSA,
       Pesee.PN2, Pesee.PNA2, Pesee.PB2, Pesee.P_declare, Pesee.PNet, Pesee.PNet_ContA, Pesee.PNet_ContB,
       Pesee.ecart, Pesee.PoidsEmb, Pesee.PoidsEmbA, Pesee.PoidsEmbB, Pesee.Exportateur, Pesee.Transporteur,
       Pesee.Refoulé, Pesee.Remorque, Pesee.NbreCont, Pesee.Conteneur, Pesee.ConteneurA, Pesee.Tare_ContA,
       Pesee.Tare_Sac_ContA, Pesee.NS_ContA, Pesee.ConteneurB, Pesee.Tare_ContB, Pesee.Tare_Sac_ContB,
       Pesee.NS_ContB, Pesee.Tare_Cont, Pesee.N_Lot, Pesee.N_Ticket, Pesee.TarePal, Pesee.TareCont,
       Pesee.imprime, Pesee.Sockage, Pesee.Empotage, Pesee.Fumication, Pesee.ReUsinage, Pesee.PrixduJour,
       Pesee.MontantPaye, Pesee.Type, Pesee.Site, Produits.codeproduit, Produits.Label,
       Fournisseurs.CodeFournisseur, Fournisseurs.IdFournisseur, Fournisseurs.Selection,
       Fournisseurs.[Raison Sociale], Fournisseurs.Adresse, Fournisseurs.Tel, Fournisseurs.DEPARTEMENT,
       Fournisseurs.N_CC, Fournisseurs.Ville, Fournisseurs.Agrement, Fournisseurs.Code_CCC,
       Clients.Code_Client, Clients.nomclient, PeseeAnalyseCafe.NumeroAnalyse, PeseeAnalyseCafe.DateAnalyse,
       PeseeAnalyseCafe.CodeEchantillon, PeseeAnalyseCafe.CCQ, PeseeAnalyseCafe.Humidite,
       PeseeAnalyseCafe.GrainsNoirs, PeseeAnalyseCafe.GrainsDemiSombres, PeseeAnalyseCafe.GrainsSombres,
       PeseeAnalyseCafe.GrainsIndesirables, PeseeAnalyseCafe.GrainsSpongieux,
       PeseeAnalyseCafe.GrainsImmatures, PeseeAnalyseCafe.GrainsScolytes, PeseeAnalyseCafe.Brisures,
       PeseeAnalyseCafe.TotalHorsNormes, PeseeAnalyseCafe.MicroBrisures, PeseeAnalyseCafe.Parches,
       PeseeAnalyseCafe.Cerises, PeseeAnalyseCafe.DemiCerises, PeseeAnalyseCafe.Coques,
       PeseeAnalyseCafe.Peaux, PeseeAnalyseCafe.MatieresEtrangeres, PeseeAnalyseCafe.TotalDechet,
       PeseeAnalyseCafe.CafeVert, PeseeAnalyseCafe.Tamis18, PeseeAnalyseCafe.Tamis16,
       PeseeAnalyseCafe.Tamis14, PeseeAnalyseCafe.Tamis12, PeseeAnalyseCafe.Tamis10,
       PeseeAnalyseCafe.TamisBase, PeseeAnalyseCafe.G0, PeseeAnalyseCafe.G1, PeseeAnalyseCafe.G2,
       PeseeAnalyseCafe.G3, PeseeAnalyseCafe.G4, PeseeAnalyseCafe.HN, PeseeAnalyseCafe.Refaction,
       PeseeAnalyseCafe.Conformite, PeseeAnalyseCafe.Acceptation, PeseeAnalyseCafe.Certifie,
       Exportateurs.Id_Exportateur, Exportateurs.Localisation, Exportateurs.NomLong, PeseeAnalyseCafe.Grade,
       Pesee.Ref_Piece
FROM Pesee
LEFT JOIN Entete ON 1 = 1
LEFT JOIN Produits ON Produits.codeproduit = Pesee.Produit
LEFT JOIN Fournisseurs ON Fournisseurs.CodeFournisseur = Pesee.Fournisseur
LEFT JOIN Clients ON Clients.Code_Client = Pesee.Client
LEFT JOIN Exportateurs ON Exportateurs.CodeExp = Pesee.Exportateur
LEFT JOIN PeseeAnalyseCafe ON PeseeAnalyseCafe.CodePesee = Pesee.CodePesee;

CREATE VIEW R_Ticket_VELVEVIA_CCC AS
SELECT Pesee.CodePesee, Pesee.CodeUsine, Pesee.Barcode, Pesee.Campagne, Pesee.Immatriculation,
       Pesee.Chauffeur, Pesee.DateP1, Pesee.Poids1, Pesee.heureP1, Pesee.DateP2, Pesee.heureP2,
       Pesee.DateDure1, Pesee.DateDure2, Pesee.Dure, Pesee.Poids2, Pesee.Peseur, Pesee.Peseur2,
       Pesee.Mouvement, Pesee.Provenance, Pesee.Destination, Pesee.Fournisseur, Pesee.Client, Pesee.Produit,
       Pesee.Emballage, Pesee.cnsment, Pesee.NSD2, Pesee.NSC2, Pesee.NSR2, Pesee.Refac2, Pesee.NSA,
       Pesee.PN2, Pesee.PNA2, Pesee.PB2, Pesee.P_declare, Pesee.PNet, Pesee.PNet_ContA, Pesee.PNet_ContB,
       Pesee.ecart, Pesee.PoidsEmb, Pesee.PoidsEmbA, Pesee.PoidsEmbB, Pesee.Exportateur, Pesee.Transporteur,
       Pesee.Refoulé, Pesee.Remorque, Pesee.NbreCont, Pesee.Conteneur, Pesee.ConteneurA, Pesee.Tare_ContA,
       Pesee.Tare_Sac_ContA, Pesee.NS_ContA, Pesee.ConteneurB, Pesee.Tare_ContB, Pesee.Tare_Sac_ContB,
       Pesee.NS_ContB, Pesee.Tare_Cont, Pesee.N_Lot, Pesee.N_Ticket, Pesee.TarePal, Pesee.TareCont,
       Pesee.imprime, Pesee.Sockage, Pesee.Empotage, Pesee.Fumication, Pesee.ReUsinage, Pesee.PrixduJour,
       Pesee.MontantPaye, Pesee.Type, Pesee.Site, Entete.Dénomitation, Entete.BoitePostale,
       Entete.Téléphone, Entete.Fax, Entete.email, Entete.Logo, Entete.Basdepage, Produits.codeproduit,
       Produits.Label, Fournisseurs.CodeFournisseur, Fournisseurs.IdFournisseur, Fournisseurs.Selection,
       Fournisseurs.[Raison Sociale], Fournisseurs.Adresse, Fournisseurs.Tel, Fournisseurs.DEPARTEMENT,
       Fournisseurs.N_CC, Fournisseurs.Ville, Fournisseurs.Agrement, Fournisseurs.Code_CCC,
       Clients.Code_Client, Clients.nomclient, PeseeAnalyseCafe.NumeroAnalyse, PeseeAnalyseCafe.DateAnalyse,
       PeseeAnalyseCafe.CodeEchantillon, PeseeAnalyseCafe.CCQ, PeseeAnalyseCafe.Humidite,
       PeseeAnalyseCafe.GrainsNoirs, PeseeAnalyseCafe.GrainsDemiSombres, PeseeAnalyseCafe.GrainsSombres,
       PeseeAnalyseCafe.GrainsIndesirables, PeseeAnalyseCafe.GrainsSpongieux,
       PeseeAnalyseCafe.GrainsImmatures, PeseeAnalyseCafe.GrainsScolytes, PeseeAnalyseCafe.Brisures,
       PeseeAnalyseCafe.TotalHorsNormes, PeseeAnalyseCafe.MicroBrisures, PeseeAnalyseCafe.Parches,
       PeseeAnalyseCafe.Cerises, PeseeAnalyseCafe.DemiCerises, PeseeAnalyseCafe.Coques,
       PeseeAnalyseCafe.Peaux, PeseeAnalyseCafe.MatieresEtrangeres, PeseeAnalyseCafe.TotalDechet,
       PeseeAnalyseCafe.CafeVert, PeseeAnalyseCafe.Tamis18, PeseeAnalyseCafe.Tamis16,
       PeseeAnalyseCafe.Tamis14, PeseeAnalyseCafe.Tamis12, PeseeAnalyseCafe.Tamis10,
       PeseeAnalyseCafe.TamisBase, PeseeAnalyseCafe.G0, PeseeAnalyseCafe.G1, PeseeAnalyseCafe.G2,
       PeseeAnalyseCafe.G3, PeseeAnalyseCafe.G4, PeseeAnalyseCafe.HN, PeseeAnalyseCafe.Refaction,
       PeseeAnalyseCafe.Conformite, PeseeAnalyseCafe.Acceptation, PeseeAnalyseCafe.Certifie,
       Exportateurs.Id_Exportateur, Exportateurs.Localisation, Exportateurs.NomLong, PeseeAnalyseCafe.Grade,
       Fournisseurs.Banque, Pesee.Ref_Payement, Fournisseurs.Mode_Payement, Fournisseurs.C_Bic,
       Pesee.PrixduJour AS Prix_Paye
FROM Pesee
LEFT JOIN Entete ON 1 = 1
LEFT JOIN Produits ON Produits.codeproduit = Pesee.Produit
LEFT JOIN Fournisseurs ON Fournisseurs.CodeFournisseur = Pesee.Fournisseur
LEFT JOIN Clients ON Clients.Code_Client = Pesee.Client
LEFT JOIN Exportateurs ON Exportateurs.CodeExp = Pesee.Exportateur
LEFT JOIN PeseeAnalyseCafe ON PeseeAnalyseCafe.CodePesee = Pesee.CodePesee;

CREATE VIEW R_Ticket_EMP AS
SELECT Pesee.CodePesee, Pesee.CodeUsine, Pesee.Barcode, Pesee.Campagne, Pesee.Immatriculation,
       Pesee.Chauffeur, Pesee.DateP1, Pesee.Poids1, Pesee.heureP1, Pesee.DateP2, Pesee.heureP2,
       Pesee.DateDure1, Pesee.DateDure2, Pesee.Dure, Pesee.Poids2, Pesee.Peseur, Pesee.Peseur2,
       Pesee.Mouvement, Pesee.Provenance, Pesee.Destination, Pesee.Fournisseur, Pesee.Client, Pesee.Produit,
       Pesee.Emballage, Pesee.cnsment, Pesee.NSD2, Pesee.NSC2, Pesee.NSR2, Pesee.Refac2, Pesee.NSA,
       Pesee.PN2, Pesee.PNA2, Pesee.PB2, Pesee.P_declare, Pesee.PNet, Pesee.PNet_ContA, Pesee.PNet_ContB,
       Pesee.ecart, Pesee.PoidsEmb, Pesee.PoidsEmbA, Pesee.PoidsEmbB, Pesee.Transporteur, Pesee.Refoulé,
       Pesee.Remorque, Pesee.NbreCont, Pesee.Conteneur, Pesee.ConteneurA, Pesee.Tare_ContA,
       Pesee.Tare_Sac_ContA, Pesee.NS_ContA, Pesee.ConteneurB, Pesee.Tare_ContB, Pesee.Tare_Sac_ContB,
       Pesee.NS_ContB, Pesee.Tare_Cont, Pesee.N_Lot, Pesee.N_Ticket, Pesee.TarePal, Pesee.TareCont,
       Pesee.imprime, Pesee.Sockage, Pesee.Empotage, Pesee.Fumication, Pesee.ReUsinage, Pesee.PrixduJour,
       Pesee.MontantPaye, Pesee.Type, Pesee.Site, Entete.Dénomitation, Entete.BoitePostale,
       Entete.Téléphone, Entete.Fax, Entete.email, Entete.Logo, Entete.Basdepage, Produits.codeproduit,
       Produits.Label, Fournisseurs.CodeFournisseur, Fournisseurs.IdFournisseur, Fournisseurs.Selection,
       Fournisseurs.[Raison Sociale], Fournisseurs.Adresse, Fournisseurs.Tel, Fournisseurs.DEPARTEMENT,
       Fournisseurs.N_CC, Fournisseurs.Ville, Fournisseurs.Agrement, Fournisseurs.Code_CCC,
       Clients.Code_Client, Clients.nomclient, Exportateurs.Id_Exportateur, Exportateurs.Localisation,
       Exportateurs.NomLong, Exportateurs.CodeExp, PeseeEmpotage.Port, PeseeEmpotage.Acconier,
       PeseeEmpotage.Navire, PeseeEmpotage.Destination_Nav, PeseeEmpotage.NumeroFO,
       PeseeEmpotage.NumeroLivraison, PeseeEmpotage.NumeroDossier, PeseeEmpotage.NumeroPlombA,
       PeseeEmpotage.NumeroOt, PeseeEmpotage.NumeroBooking, PeseeEmpotage.AnneeRecolte,
       PeseeEmpotage.ConteneurA_Nav, PeseeEmpotage.ConteneurB_Nav, PeseeEmpotage.TareContA,
       PeseeEmpotage.TareContB, PeseeEmpotage.NumeroPlombB, PeseeEmpotage.NumeroLot,
       PeseeEmpotage.SacsRecond, PeseeEmpotage.SacsHumide, PeseeEmpotage.TareSacsRecond, Pesee.Observations,
       Pesee.Ref_Piece, Pesee.NatureProduit, Pesee.NatureOrigine, PeseeEmpotage.Transitaire,
       PeseeEmpotage.CieMaritime, PeseeEmpotage.LibelleCieMaritime, PeseeEmpotage.NomAgent,
       PeseeEmpotage.tra_habillage, PeseeEmpotage.AutresTare
FROM Pesee
LEFT JOIN Entete ON 1 = 1
LEFT JOIN Produits ON Produits.codeproduit = Pesee.Produit
LEFT JOIN Fournisseurs ON Fournisseurs.CodeFournisseur = Pesee.Fournisseur
LEFT JOIN Clients ON Clients.Code_Client = Pesee.Client
LEFT JOIN Exportateurs ON Exportateurs.CodeExp = Pesee.Exportateur
LEFT JOIN PeseeEmpotage ON PeseeEmpotage.CodePesee = Pesee.CodePesee;

CREATE VIEW R_Recherches AS
SELECT Pesee.CodePesee, Pesee.CodeUsine, Pesee.Barcode, Pesee.Campagne, Pesee.Immatriculation,
       Pesee.Chauffeur, Pesee.DateP1, Pesee.Poids1, Pesee.heureP1, Pesee.DateP2, Pesee.heureP2,
       Pesee.DateDure1, Pesee.DateDure2, Pesee.Dure, Pesee.Poids2, Pesee.Peseur, Pesee.Peseur2,
       Pesee.Mouvement, Pesee.Provenance, Pesee.Destination, Pesee.Fournisseur, Pesee.Client, Pesee.Produit,
       Pesee.Emballage, Pesee.cnsment, Pesee.NSD2, Pesee.NSC2, Pesee.NSR2, Pesee.Refac2, Pesee.NSA,
       Pesee.PN2, Pesee.PNA2, Pesee.PB2, Pesee.P_declare, Pesee.PNet, Pesee.PNet_ContA, Pesee.PNet_ContB,
       Pesee.ecart, Pesee.PoidsEmb, Pesee.PoidsEmbA, Pesee.PoidsEmbB, Pesee.Exportateur, Pesee.Transporteur,
       Pesee.Refoulé, Pesee.Remorque, Pesee.NbreCont, Pesee.Conteneur, Pesee.ConteneurA, Pesee.Tare_ContA,
       Pesee.Tare_Sac_ContA, Pesee.NS_ContA, Pesee.ConteneurB, Pesee.Tare_ContB, Pesee.Tare_Sac_ContB,
       Pesee.NS_ContB, Pesee.Tare_Cont, Pesee.N_Lot, Pesee.N_Ticket, Pesee.TarePal, Pesee.TareCont,
       Pesee.imprime, Pesee.Sockage, Pesee.Empotage, Pesee.Fumication, Pesee.ReUsinage, Pesee.PrixduJour,
       Pesee.MontantPaye, Pesee.Type, Pesee.Site, Entete.Dénomitation, Entete.BoitePostale,
       Entete.Téléphone, Entete.Fax, Entete.email, Entete.Logo, Entete.Basdepage, Produits.codeproduit,
       Produits.Label, Fournisseurs.CodeFournisseur, Fournisseurs.IdFournisseur, Fournisseurs.Selection,
       Fournisseurs.[Raison Sociale], Fournisseurs.Adresse, Fournisseurs.Tel, Fournisseurs.DEPARTEMENT,
       Fournisseurs.N_CC, Fournisseurs.Ville, Fournisseurs.Agrement, Fournisseurs.Code_CCC,
       Clients.Code_Client, Clients.nomclient, Exportateurs.Id_Exportateur, Exportateurs.Localisation,
       Exportateurs.NomLong
FROM Pesee
LEFT JOIN Entete ON 1 = 1
LEFT JOIN Produits ON Produits.codeproduit = Pesee.Produit
LEFT JOIN Fournisseurs ON Fournisseurs.CodeFournisseur = Pesee.Fournisseur
LEFT JOIN Clients ON Clients.Code_Client = Pesee.Client
LEFT JOIN Exportateurs ON Exportateurs.CodeExp = Pesee.Exportateur;

-- Seed rows. AnneeEnCours 0 lets the first start set the current campaign.
INSERT INTO Compteur (NomTable, AnneeEnCours, DerniereValeur) VALUES ('Pesee', 0, 0);
INSERT INTO Profils VALUES ('ADMIN', 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1);
-- The other profiles that the accounts are offered, with no right until DROITS ACCES grants them.
INSERT INTO Profils (profil) VALUES ('GES'), ('PES');
INSERT INTO `user` (nomut, motpasse, question, reponse, legroupe) VALUES ('ADMIN', 'ADMIN', 'ADMIN', 'ADMIN', 'ADMIN');
-- GESTION UTILISATEUR reads the status of the last connection.
INSERT INTO etatconnexion (nomut, EdStatut) VALUES ('ADMIN', 'ADMIN');
-- The products the screens test by name; the weighing screen opens on HEVEA, code 06.
INSERT INTO Produits (codeproduit, Label) VALUES
    ('01', 'CACAO BROUSSE'),
    ('02', 'CAFE BROUSSE'),
    ('03', 'CACAO EXPORT'),
    ('04', 'CAFE EXPORT'),
    ('05', 'NOIX DE CAJOUX'),
    ('06', 'HEVEA'),
    ('07', 'NOIX DE CAJOU EXPORT'),
    ('08', 'TOURTO DE PALMISTE');
-- The packagings it selects: VRAC at opening, 3 and 6 for cocoa and coffee export, 8 for the
-- bush products; pem is the tare of one bag in kg.
INSERT INTO Emballages (Emballage_ID, Emballage, pem) VALUES
    (1, 'VRAC', 0),
    (3, 'SAC CACAO EXPORT', 0.67),
    (6, 'SAC CAFE EXPORT', 0.67),
    (8, 'SAC BROUSSE', 0.67);
