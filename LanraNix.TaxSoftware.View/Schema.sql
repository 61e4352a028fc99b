-- The program's database as a new install ships it. The upgrades that run at start
-- (Program.UpgradeDatabase with QueryBuilder) add Setting.TitleVersion, Preparer.OptionToEfile,
-- SoftwareProductKey.IsAvailableQA with its rows, TopDomainList and the filing deadlines.
BEGIN TRANSACTION;

CREATE TABLE Setting (
    Id                         INTEGER       PRIMARY KEY NOT NULL,
    SoftwareId                 INT,
    SoftwareTitle              VARCHAR (50)  COLLATE NOCASE,
    PriorVersion_DirectoryName VARCHAR (300) COLLATE NOCASE,
    Status                     VARCHAR (20)  COLLATE NOCASE);

CREATE TABLE Preparer (
    Id                INTEGER       PRIMARY KEY AUTOINCREMENT NOT NULL,
    PreparerEntityId  INT,
    ProductKey        VARCHAR (14)  NOT NULL COLLATE NOCASE,
    SoftwareTitle     VARCHAR (50)  COLLATE NOCASE,
    ProductName       VARCHAR (4)   COLLATE NOCASE,
    PreparerFirstName VARCHAR (50)  COLLATE NOCASE,
    PreparerLastName  VARCHAR (50)  COLLATE NOCASE,
    PreparerName2     VARCHAR (50)  COLLATE NOCASE,
    PreparerAddress1  VARCHAR (50)  COLLATE NOCASE,
    PreparerAddress2  VARCHAR (50)  COLLATE NOCASE,
    PreparerCity      VARCHAR (50)  COLLATE NOCASE,
    PreparerState     VARCHAR (2)   COLLATE NOCASE,
    PreparerZipCode   VARCHAR (10)  COLLATE NOCASE,
    PreparerPhone     VARCHAR (15)  COLLATE NOCASE,
    PreparerPhoneExt  VARCHAR (10)  COLLATE NOCASE,
    PreparerFax       VARCHAR (15)  COLLATE NOCASE,
    PreparerEmail     VARCHAR (50)  COLLATE NOCASE,
    UserId            VARCHAR (40)  COLLATE NOCASE,
    PartnerWebsite    VARCHAR (200) COLLATE NOCASE,
    IsAccountCreated  BIT,
    hasTutorials      BIT,
    IsEfileGuide      BIT,
    IsTestPrint       BIT,
    showEFileMessage  BIT,
    isCorrectMessage  BIT,
    IsEfilePromoted   BIT,
    IsRegistered      BIT,
    InstallGuid       VARCHAR (50)  COLLATE NOCASE,
    IsUsed            BIT,
    ErrorLink         VARCHAR (200) COLLATE NOCASE,
    IsEfilePopUp      BIT);

-- The install's preparer: this is the LSL title, and no product key has been entered.
INSERT INTO Preparer (Id, ProductKey, SoftwareTitle, ProductName) VALUES (1, '', 'LSL', 'LSL');

CREATE TABLE SoftwareProductKey (
    Id            INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
    CodeNumber    VARCHAR (14) COLLATE NOCASE,
    PartnerName   VARCHAR (50) COLLATE NOCASE,
    PartnerSite   VARCHAR (200) COLLATE NOCASE,
    SoftwareTitle VARCHAR (50) COLLATE NOCASE);

CREATE TABLE FilingDeadlines (
    Id               INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
    FormType         VARCHAR (10) COLLATE NOCASE,
    RecipientCopy    VARCHAR (20) COLLATE NOCASE,
    PaperFiling      VARCHAR (20) COLLATE NOCASE,
    ElectronicFiling VARCHAR (20) COLLATE NOCASE,
    SoftwareVersion  VARCHAR (10) COLLATE NOCASE);

CREATE TABLE IrsFormData1099Misc (
    Id             INTEGER     PRIMARY KEY AUTOINCREMENT NOT NULL,
    IsStateFiling1 BIT,
    IsStateFiling2 BIT,
    StateCode01    VARCHAR (2) COLLATE NOCASE,
    StateCode02    VARCHAR (2) COLLATE NOCASE);

CREATE TABLE IrsFormDataW2 (
    Id             INTEGER     PRIMARY KEY AUTOINCREMENT NOT NULL,
    IsStateFiling1 BIT,
    IsStateFiling2 BIT,
    StateCode1     VARCHAR (2) COLLATE NOCASE,
    StateCode2     VARCHAR (2) COLLATE NOCASE);

-- A payer's or recipient's names, TIN (encrypted), address and phone.
CREATE TABLE BusinessEntity (
    Id                     INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
    EntityName1            VARCHAR (50) COLLATE NOCASE,
    EntityName2            VARCHAR (50) COLLATE NOCASE,
    CompOfficeCode         VARCHAR (10) COLLATE NOCASE,
    TaxId                  VARCHAR (100) COLLATE NOCASE,
    Phone                  VARCHAR (15) COLLATE NOCASE,
    PersNameFirst          VARCHAR (20) COLLATE NOCASE,
    PersNameMiddle         VARCHAR (1)  COLLATE NOCASE,
    PersNameLast           VARCHAR (30) COLLATE NOCASE,
    PersNameSuffix         VARCHAR (4)  COLLATE NOCASE,
    AddressStreetLine1     VARCHAR (40) COLLATE NOCASE,
    AddressStreetLine2     VARCHAR (40) COLLATE NOCASE,
    AddressCity            VARCHAR (40) COLLATE NOCASE,
    AddressStateOrProvince VARCHAR (30) COLLATE NOCASE,
    AddressCountryCode     VARCHAR (2)  COLLATE NOCASE,
    AddressPostalCode      VARCHAR (15) COLLATE NOCASE,
    CompContactName        VARCHAR (50) COLLATE NOCASE);

CREATE TABLE Filer (
    Id             INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerEntityId  INTEGER NOT NULL REFERENCES BusinessEntity (Id),
    KindOfPayer    VARCHAR (20) COLLATE NOCASE,
    KindOfEmployer VARCHAR (20) COLLATE NOCASE,
    StateID        VARCHAR (20) COLLATE NOCASE);

CREATE TABLE Recipient (
    Id                INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
    FilerId           INTEGER NOT NULL REFERENCES Filer (Id),
    RecipientEntityId INTEGER REFERENCES BusinessEntity (Id),
    ControlId         VARCHAR (20) COLLATE NOCASE);

-- The returns of the data-entry panels: one row a return, ClientId its id (TransId).
CREATE TABLE IrsFormData1099Oid (
    Id                   INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId          INTEGER         NOT NULL REFERENCES Recipient (Id),
    ClientId             VARCHAR (32)    NOT NULL COLLATE NOCASE,
    AccountNumber        VARCHAR (20)    COLLATE NOCASE,
    IsVoid               BOOLEAN         NOT NULL DEFAULT 0,
    IsCorrected          BOOLEAN         NOT NULL DEFAULT 0,
    IsPrinted            BOOLEAN         NOT NULL DEFAULT 0,
    TaxYear              INT             NOT NULL,
    IsEFile              BOOLEAN         NOT NULL DEFAULT 0,
    IsFinished           BOOLEAN         NOT NULL DEFAULT 0,
    AmtOriginalIssue     DECIMAL (13, 2),
    AmtPeriodicInterest  DECIMAL (13, 2),
    AmtPenalty           DECIMAL (13, 2),
    AmtFederalTax        DECIMAL (13, 2),
    AmtMaketDiscount     DECIMAL (13, 2),
    AmtAcquisition       DECIMAL (13, 2),
    AmtUsTreasury        DECIMAL (13, 2),
    AmtExpenses          DECIMAL (13, 2),
    AmtBondPremium       DECIMAL (13, 2),
    AmtExemptOid         DECIMAL (13, 2),
    StateTaxWithheld1    DECIMAL (13, 2),
    StateTaxWithheld2    DECIMAL (13, 2),
    Description1         VARCHAR (39)    COLLATE NOCASE,
    Description2         VARCHAR (39)    COLLATE NOCASE,
    State1               VARCHAR (2)     COLLATE NOCASE,
    State2               VARCHAR (2)     COLLATE NOCASE,
    StateIdNo1           VARCHAR (20)    COLLATE NOCASE,
    StateIdNo2           VARCHAR (20)    COLLATE NOCASE,
    IsFatca              BOOLEAN         NOT NULL DEFAULT 0,
    IsSecondTaxIdNoticed BOOLEAN         NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099Q (
    Id                   INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId          INTEGER         NOT NULL REFERENCES Recipient (Id),
    ClientId             VARCHAR (32)    NOT NULL COLLATE NOCASE,
    AccountNumber        VARCHAR (20)    COLLATE NOCASE,
    IsVoid               BOOLEAN         NOT NULL DEFAULT 0,
    IsCorrected          BOOLEAN         NOT NULL DEFAULT 0,
    IsPrinted            BOOLEAN         NOT NULL DEFAULT 0,
    TaxYear              INT             NOT NULL,
    IsEFile              BOOLEAN         NOT NULL DEFAULT 0,
    IsFinished           BOOLEAN         NOT NULL DEFAULT 0,
    DistributionCode     VARCHAR (2)     COLLATE NOCASE,
    IsTrustee            BOOLEAN         NOT NULL DEFAULT 0,
    IsPrivate            BOOLEAN         NOT NULL DEFAULT 0,
    IsState              BOOLEAN         NOT NULL DEFAULT 0,
    IsCoverdell          BOOLEAN         NOT NULL DEFAULT 0,
    IsBeneficiary        BOOLEAN         NOT NULL DEFAULT 0,
    AmtGrossDistribution DECIMAL (13, 2),
    AmtEarnings          DECIMAL (13, 2),
    AmtBasis             DECIMAL (13, 2),
    AmtFair              DECIMAL (13, 2));

CREATE TABLE IrsFormData1099Ltc (
    Id                  INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId         INTEGER         NOT NULL REFERENCES Recipient (Id),
    ClientId            VARCHAR (32)    NOT NULL COLLATE NOCASE,
    AccountNumber       VARCHAR (20)    COLLATE NOCASE,
    IsVoid              BOOLEAN         NOT NULL DEFAULT 0,
    IsCorrected         BOOLEAN         NOT NULL DEFAULT 0,
    IsPrinted           BOOLEAN         NOT NULL DEFAULT 0,
    TaxYear             INT             NOT NULL,
    IsEFile             BOOLEAN         NOT NULL DEFAULT 0,
    IsFinished          BOOLEAN         NOT NULL DEFAULT 0,
    AmtGrossBenefits    DECIMAL (13, 2),
    AmtDeathBenefits    DECIMAL (13, 2),
    IsPerDiem           BOOLEAN         NOT NULL DEFAULT 0,
    IsReimbursed        BOOLEAN         NOT NULL DEFAULT 0,
    IsQualifiedContract BOOLEAN         NOT NULL DEFAULT 0,
    IsChronically       BOOLEAN         NOT NULL DEFAULT 0,
    IsTerminally        BOOLEAN         NOT NULL DEFAULT 0,
    DateCertified       VARCHAR (10),
    InsuredTaxId        VARCHAR (11)    COLLATE NOCASE,
    InsuredName1        VARCHAR (40)    COLLATE NOCASE,
    InsuredAddress1     VARCHAR (40)    COLLATE NOCASE,
    InsuredCity         VARCHAR (40)    COLLATE NOCASE,
    InsuredState        VARCHAR (2)     COLLATE NOCASE,
    InsuredProvince     VARCHAR (30)    COLLATE NOCASE,
    InsuredZip          VARCHAR (10)    COLLATE NOCASE,
    InsuredPostal       VARCHAR (15)    COLLATE NOCASE);

CREATE TABLE IrsFormData1099Sa (
    Id                   INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId          INTEGER         NOT NULL REFERENCES Recipient (Id),
    AmtGrossDistribution DECIMAL (13, 2),
    AmtEarnings          DECIMAL (13, 2),
    AmtFairMarket        DECIMAL (13, 2),
    IsEFile              BOOLEAN         NOT NULL DEFAULT 0,
    IsFinished           BOOLEAN         NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData3921 (
    Id               INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId      INTEGER         NOT NULL REFERENCES Recipient (Id),
    AmtExercisePrice DECIMAL (13, 2),
    AmtFairMarket    DECIMAL (13, 2),
    NumberOfShares   INT,
    IsEFile          BOOLEAN         NOT NULL DEFAULT 0,
    IsFinished       BOOLEAN         NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData3922 (
    Id                  INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId         INTEGER         NOT NULL REFERENCES Recipient (Id),
    AmtFMVGrant         DECIMAL (13, 2),
    AmtFMVExercise      DECIMAL (13, 2),
    AmtExercisePrice    DECIMAL (13, 2),
    NumberOfShares      INT,
    AmtDeterminedOption DECIMAL (13, 2),
    IsEFile             BOOLEAN         NOT NULL DEFAULT 0,
    IsFinished          BOOLEAN         NOT NULL DEFAULT 0,
    ClientId            VARCHAR (32)    COLLATE NOCASE,
    AccountNumber       VARCHAR (20)    COLLATE NOCASE,
    IsVoid              BOOLEAN         NOT NULL DEFAULT 0,
    IsCorrected         BOOLEAN         NOT NULL DEFAULT 0,
    IsPrinted           BOOLEAN         NOT NULL DEFAULT 0,
    TaxYear             INT,
    Dategranted         VARCHAR (10),
    DateExercised       VARCHAR (10),
    DateTransferred     VARCHAR (10));

CREATE TABLE IrsFormData5498 (
    Id                   INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId          INTEGER         NOT NULL REFERENCES Recipient (Id),
    AmtIraContributions  DECIMAL (13, 2),
    AmtRollover          DECIMAL (13, 2),
    AmtRothIraConversion DECIMAL (13, 2),
    AmtRecharacterized   DECIMAL (13, 2),
    AmtFairMarket        DECIMAL (13, 2),
    AmtLifeInsurance     DECIMAL (13, 2),
    AmtSEP               DECIMAL (13, 2),
    AmtSIMPLE            DECIMAL (13, 2),
    AmtRothIRA           DECIMAL (13, 2),
    AmtRMD               DECIMAL (13, 2),
    AmtPostponed         DECIMAL (13, 2),
    AmtRepayments        DECIMAL (13, 2),
    AmtAssetFairMarket   DECIMAL (13, 2),
    IsEFile              BOOLEAN         NOT NULL DEFAULT 0,
    IsFinished           BOOLEAN         NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData5498Esa (
    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId            INTEGER         NOT NULL,
    RecipientIrsFormDataId INT,
    IrsForm1096Id          INT,
    AccountNumber          VARCHAR (20)    COLLATE NOCASE,
    AmtESA                 DECIMAL (13, 2),
    AmtRollover            DECIMAL (13, 2),
    IsVoid                 BOOLEAN         NOT NULL,
    IsCorrected            BOOLEAN         NOT NULL,
    TaxYear                INT             NOT NULL,
    IsPrinted              BOOLEAN         NOT NULL,
    ClientId               VARCHAR (2)     NOT NULL COLLATE NOCASE,
    IsEFile                BOOLEAN         NOT NULL,
    IsFinished             BOOLEAN         NOT NULL,
    CONSTRAINT FK_IrsFormData5498EsaRecipient FOREIGN KEY (RecipientId)
    REFERENCES Recipient (Id) ON DELETE NO ACTION
                              ON UPDATE NO ACTION);

CREATE TABLE IrsFormData5498Sa (
    Id                         INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId                INTEGER         NOT NULL REFERENCES Recipient (Id),
    AmtTotalContributions      DECIMAL (13, 2),
    AmtContributionCurrentYear DECIMAL (13, 2),
    AmtContributionNextYear    DECIMAL (13, 2),
    AmtRollover                DECIMAL (13, 2),
    AmtFairMarket              DECIMAL (13, 2),
    IsEFile                    BOOLEAN         NOT NULL DEFAULT 0,
    IsFinished                 BOOLEAN         NOT NULL DEFAULT 0);

CREATE TABLE IrsFormDataW2g (
    Id                INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
    RecipientId       INTEGER         NOT NULL REFERENCES Recipient (Id),
    AmtReportWinnings DECIMAL (13, 2),
    AmtFederalTax     DECIMAL (13, 2),
    AmtWagerWinnings  DECIMAL (13, 2),
    StateWinnings     DECIMAL (13, 2),
    StateTaxWithheld  DECIMAL (13, 2),
    LocalWinnings     DECIMAL (13, 2),
    LocalTaxWithheld  DECIMAL (13, 2),
    IsEFile           BOOLEAN         NOT NULL DEFAULT 0,
    IsFinished        BOOLEAN         NOT NULL DEFAULT 0);

-- The filing totals by payer; QueryBuilder's ModifyView*Totals give their sums two decimals.
CREATE VIEW IrsForm1099SaTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, sa99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
    SUM(sa99.AmtGrossDistribution) AS GrossDistribution, 
    SUM(sa99.AmtEarnings) AS Earnings, SUM(sa99.AmtFairMarket) AS FairMaket, 
    COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
    FROM Filer INNER JOIN
    Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
    BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
    IrsFormData1099Sa AS sa99 ON Recipient.Id = sa99.RecipientId
    GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, sa99.IsFinished, Filer.Id
    HAVING sa99.IsFinished = 1;

CREATE VIEW IrsForm3921Totals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, f21.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
    SUM(f21.AmtExercisePrice) AS ExercisePrice, SUM(f21.AmtFairMarket) AS FairMaket, 
    SUM(f21.NumberOfShares) AS Shares, COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
    FROM Filer INNER JOIN
    Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
    BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
    IrsFormData3921 AS f21 ON Recipient.Id = f21.RecipientId
    GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, f21.IsFinished, Filer.Id
    HAVING f21.IsFinished = 1;

CREATE VIEW IrsForm3922Totals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, f22.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
    SUM(f22.AmtFMVGrant) AS FMVGrant, SUM(f22.AmtFMVExercise) AS FMVExercise, 
    SUM(f22.AmtExercisePrice) AS ExercisePrice, 
    SUM(f22.NumberOfShares) AS Shares, 
    SUM(f22.AmtDeterminedOption) AS DeterminedOption, 
    COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
    FROM Filer INNER JOIN
    Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
    BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
    IrsFormData3922 AS f22 ON Recipient.Id = f22.RecipientId
    GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, f22.IsFinished, Filer.Id
    HAVING f22.IsFinished = 1;

CREATE VIEW IrsForm5498Totals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, f5498.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
    SUM(f5498.AmtIraContributions) AS IraContributions, 
    SUM(f5498.AmtRollover) AS Rollover, 
    SUM(f5498.AmtRothIraConversion) AS RothIraConversion, 
    SUM(f5498.AmtRecharacterized) AS Recharacterized, 
    SUM(f5498.AmtFairMarket) AS FairMarket, 
    SUM(f5498.AmtLifeInsurance) AS LifeInsurance, SUM(f5498.AmtSEP) AS SEP, 
    SUM(f5498.AmtSIMPLE) AS AmtSIMPLE, SUM(f5498.AmtRothIRA) AS RothIRA, 
    SUM(f5498.AmtRMD) AS AmtRMD, SUM(f5498.AmtPostponed) AS Postponed, 
    SUM(f5498.AmtRepayments) AS Repayments, 
    SUM(f5498.AmtAssetFairMarket) AS AssetFairMarket, COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
    FROM Filer INNER JOIN
    Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
    BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
    IrsFormData5498 AS f5498 ON Recipient.Id = f5498.RecipientId
    GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, f5498.IsFinished, Filer.Id
    HAVING f5498.IsFinished = 1;

CREATE VIEW IrsForm5498SaTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, sa98.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
    SUM(sa98.AmtTotalContributions) AS TotalContributions, 
    SUM(sa98.AmtContributionCurrentYear) AS ContributionCurrentYear, 
    SUM(sa98.AmtContributionNextYear) AS ContributionNextYear, 
    SUM(sa98.AmtRollover) AS Rollover, SUM(sa98.AmtFairMarket) AS FairMarket, 
    COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
    FROM Filer INNER JOIN
    Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
    BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
    IrsFormData5498Sa AS sa98 ON Recipient.Id = sa98.RecipientId
    GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, sa98.IsFinished, Filer.Id
    HAVING sa98.IsFinished = 1;

CREATE VIEW IrsFormW2gTotals AS
    SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, w2g.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
    SUM(w2g.AmtReportWinnings) AS ReportWinnings, 
    SUM(w2g.AmtFederalTax) AS FederalTax, 
    SUM(w2g.AmtWagerWinnings) AS WagerWinnings, 
    SUM(w2g.StateWinnings) AS StateWinnings, 
    SUM(w2g.StateTaxWithheld) AS StateTaxWithheld, 
    SUM(w2g.LocalWinnings) AS LocalWinnings, 
    SUM(w2g.LocalTaxWithheld) AS LocalTaxWithheld, 
    COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
    FROM Filer INNER JOIN
    Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
    BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
    IrsFormDataW2g AS w2g ON Recipient.Id = w2g.RecipientId
    GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, w2g.IsFinished, Filer.Id
    HAVING w2g.IsFinished = 1;

COMMIT;
