-- Setup lists: tables, seed rows and the procedures (as functions) of the setup screens and
-- of the look-ups the program runs on these lists.
-- Conventions: codes are uuid; every row carries userCde/userDtm (who and when it was last
-- written) and a deleted flag; spGetX lists the rows not deleted, filtered by each argument
-- given (a code by code, a text by its exact value); a trailing 1 on spUpdateX marks the
-- row deleted instead of changing it.

-- ---------------------------------------------------------------- Units of measure types
CREATE TABLE IF NOT EXISTS UnitsOfMeasureTypes (
    uomTypeCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    uomTypeDesc text      NOT NULL,
    userCde     uuid,
    userDtm     timestamp NOT NULL DEFAULT now(),
    deleted     boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetUnitsOfMeasureTypes(pUomTypeCde uuid DEFAULT NULL, pUomTypeDesc text DEFAULT NULL)
RETURNS TABLE ("uomTypeCde" uuid, "uomTypeDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT t.uomTypeCde, t.uomTypeDesc, t.userCde, t.userDtm FROM UnitsOfMeasureTypes t
    WHERE NOT t.deleted
      AND (pUomTypeCde IS NULL OR t.uomTypeCde = pUomTypeCde)
      AND (pUomTypeDesc IS NULL OR t.uomTypeDesc = pUomTypeDesc)
    ORDER BY t.uomTypeDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertUnitsOfMeasureTypes(pUomTypeDesc text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO UnitsOfMeasureTypes (uomTypeDesc, userCde, userDtm) VALUES (pUomTypeDesc, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateUnitsOfMeasureTypes(pUomTypeCde uuid, pUomTypeDesc text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE UnitsOfMeasureTypes SET uomTypeDesc = pUomTypeDesc, userCde = pUserCde, userDtm = now()
    WHERE uomTypeCde = pUomTypeCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteUnitsOfMeasureTypes(pUomTypeCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE UnitsOfMeasureTypes SET deleted = true, userCde = pUserCde, userDtm = now()
    WHERE uomTypeCde = pUomTypeCde;
$$;

-- ---------------------------------------------------------------- Units of measure
CREATE TABLE IF NOT EXISTS UnitsOfMeasure (
    uomCde     uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    uomDesc    text      NOT NULL,
    uomTypeCde uuid,
    userCde    uuid,
    userDtm    timestamp NOT NULL DEFAULT now(),
    deleted    boolean   NOT NULL DEFAULT false
);

-- Column 2 is the type code (the screen looks its description up from it).
CREATE OR REPLACE FUNCTION spGetUnitsOfMeasure(pUomCde uuid DEFAULT NULL, pUomDesc text DEFAULT NULL, pUomTypeCde uuid DEFAULT NULL)
RETURNS TABLE ("uomCde" uuid, "uomDesc" text, "uomTypeCde" uuid, "uomTypeDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT u.uomCde, u.uomDesc, u.uomTypeCde, t.uomTypeDesc, u.userCde, u.userDtm
    FROM UnitsOfMeasure u LEFT JOIN UnitsOfMeasureTypes t ON t.uomTypeCde = u.uomTypeCde
    WHERE NOT u.deleted
      AND (pUomCde IS NULL OR u.uomCde = pUomCde)
      AND (pUomDesc IS NULL OR u.uomDesc = pUomDesc)
      AND (pUomTypeCde IS NULL OR u.uomTypeCde = pUomTypeCde)
    ORDER BY u.uomDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertUnitsOfMeasure(pUomDesc text, pUomTypeCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO UnitsOfMeasure (uomDesc, uomTypeCde, userCde, userDtm) VALUES (pUomDesc, pUomTypeCde, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateUnitsOfMeasure(pUomCde uuid, pUomDesc text, pUomTypeCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE UnitsOfMeasure SET uomDesc = pUomDesc, uomTypeCde = pUomTypeCde, userCde = pUserCde, userDtm = now()
    WHERE uomCde = pUomCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteUnitsOfMeasure(pUomCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE UnitsOfMeasure SET deleted = true, userDtm = now() WHERE uomCde = pUomCde;
$$;

-- ---------------------------------------------------------------- Lithology
CREATE TABLE IF NOT EXISTS Lithology (
    lithologyCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    lithologyDesc text      NOT NULL,
    profileColor  integer,              -- signed ARGB (Color.ToArgb)
    profileImage  bytea,
    userCde       uuid,
    userDtm       timestamp NOT NULL DEFAULT now(),
    deleted       boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetLithology(pLithologyCde uuid DEFAULT NULL, pLithologyDesc text DEFAULT NULL)
RETURNS TABLE ("lithologyCde" uuid, "lithologyDesc" text, "profileColor" integer, "profileImage" bytea, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT l.lithologyCde, l.lithologyDesc, l.profileColor, l.profileImage, l.userCde, l.userDtm FROM Lithology l
    WHERE NOT l.deleted
      AND (pLithologyCde IS NULL OR l.lithologyCde = pLithologyCde)
      AND (pLithologyDesc IS NULL OR l.lithologyDesc = pLithologyDesc)
    ORDER BY l.lithologyDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertLithology(pLithologyDesc text, pProfileColor integer, pProfileImage bytea, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Lithology (lithologyDesc, profileColor, profileImage, userCde, userDtm)
    VALUES (pLithologyDesc, pProfileColor, pProfileImage, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateLithology(pLithologyCde uuid, pLithologyDesc text, pProfileColor integer, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Lithology SET lithologyDesc = pLithologyDesc, profileColor = pProfileColor, userCde = pUserCde, userDtm = now()
    WHERE lithologyCde = pLithologyCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteLithology(pLithologyCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Lithology SET deleted = true, userDtm = now() WHERE lithologyCde = pLithologyCde;
$$;

CREATE OR REPLACE FUNCTION spUpdateLithologyImage(pLithologyCde uuid, pImage bytea)
RETURNS void LANGUAGE sql AS $$
    UPDATE Lithology SET profileImage = pImage, userDtm = now() WHERE lithologyCde = pLithologyCde;
$$;

-- ---------------------------------------------------------------- Minerals (commodities)
CREATE TABLE IF NOT EXISTS Minerals (
    mineralCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    mineralDesc text      NOT NULL,
    mineralAbbr text      NOT NULL,
    userCde     uuid,
    userDtm     timestamp NOT NULL DEFAULT now(),
    deleted     boolean   NOT NULL DEFAULT false
);

-- Column 1 is the name, column 2 the abbreviation; the arguments follow spInsertMinerals' order (abbreviation, name).
CREATE OR REPLACE FUNCTION spGetMinerals(pMineralCde uuid DEFAULT NULL, pMineralAbbr text DEFAULT NULL, pMineralDesc text DEFAULT NULL)
RETURNS TABLE ("mineralCde" uuid, "mineralDesc" text, "mineralAbbr" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT m.mineralCde, m.mineralDesc, m.mineralAbbr, m.userCde, m.userDtm FROM Minerals m
    WHERE NOT m.deleted
      AND (pMineralCde IS NULL OR m.mineralCde = pMineralCde)
      AND (pMineralDesc IS NULL OR m.mineralDesc = pMineralDesc)
      AND (pMineralAbbr IS NULL OR m.mineralAbbr = pMineralAbbr)
    ORDER BY m.mineralDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertMinerals(pMineralAbbr text, pMineralDesc text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Minerals (mineralAbbr, mineralDesc, userCde, userDtm) VALUES (pMineralAbbr, pMineralDesc, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateMinerals(pMineralCde uuid, pMineralAbbr text, pMineralDesc text, pUserCde uuid, pDeleted integer)
RETURNS void LANGUAGE sql AS $$
    UPDATE Minerals SET deleted = true, userCde = pUserCde, userDtm = now()
    WHERE mineralCde = pMineralCde AND pDeleted = 1;
    UPDATE Minerals SET mineralAbbr = pMineralAbbr, mineralDesc = pMineralDesc, userCde = pUserCde, userDtm = now()
    WHERE mineralCde = pMineralCde AND coalesce(pDeleted, 0) <> 1;
$$;

CREATE OR REPLACE FUNCTION spDeleteMinerals(pMineralCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Minerals SET deleted = true, userCde = pUserCde, userDtm = now() WHERE mineralCde = pMineralCde;
$$;

-- ---------------------------------------------------------------- Mineral colour ranges
CREATE TABLE IF NOT EXISTS MineralsRanges (
    mineralRangeCde uuid             PRIMARY KEY DEFAULT gen_random_uuid(),
    mineralCde      uuid             NOT NULL,
    vFrom           double precision,
    vTo             double precision,
    color           integer,          -- signed ARGB
    userCde         uuid,
    userDtm         timestamp        NOT NULL DEFAULT now(),
    deleted         boolean          NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetMineralsRanges(pMineralRangeCde uuid DEFAULT NULL, pMineralCde uuid DEFAULT NULL,
                                               pVFrom double precision DEFAULT NULL, pVTo double precision DEFAULT NULL)
RETURNS TABLE ("mineralRangeCde" uuid, "mineralCde" uuid, "vFrom" double precision, "vTo" double precision,
               "color" integer, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT r.mineralRangeCde, r.mineralCde, r.vFrom, r.vTo, r.color, r.userCde, r.userDtm FROM MineralsRanges r
    WHERE NOT r.deleted
      AND (pMineralRangeCde IS NULL OR r.mineralRangeCde = pMineralRangeCde)
      AND (pMineralCde IS NULL OR r.mineralCde = pMineralCde)
      AND (pVFrom IS NULL OR r.vFrom = pVFrom)
      AND (pVTo IS NULL OR r.vTo = pVTo)
    ORDER BY r.vFrom, r.vTo;
$$;

CREATE OR REPLACE FUNCTION spInsertMineralsRanges(pMineralCde uuid, pVFrom double precision, pVTo double precision, pColor integer, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO MineralsRanges (mineralCde, vFrom, vTo, color, userCde, userDtm) VALUES (pMineralCde, pVFrom, pVTo, pColor, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateMineralsRanges(pMineralRangeCde uuid, pMineralCde uuid, pVFrom double precision, pVTo double precision,
                                                  pColor integer, pUserCde uuid, pDeleted integer)
RETURNS void LANGUAGE sql AS $$
    UPDATE MineralsRanges SET deleted = true, userCde = pUserCde, userDtm = now()
    WHERE mineralRangeCde = pMineralRangeCde AND pDeleted = 1;
    UPDATE MineralsRanges SET mineralCde = pMineralCde, vFrom = pVFrom, vTo = pVTo, color = pColor, userCde = pUserCde, userDtm = now()
    WHERE mineralRangeCde = pMineralRangeCde AND coalesce(pDeleted, 0) <> 1;
$$;

CREATE OR REPLACE FUNCTION spDeleteMineralsRanges(pMineralRangeCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE MineralsRanges SET deleted = true, userDtm = now() WHERE mineralRangeCde = pMineralRangeCde;
$$;

-- ---------------------------------------------------------------- Reefs (stratigraphic units)
CREATE TABLE IF NOT EXISTS Reefs (
    reefCde   uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    reefName  text      NOT NULL,     -- full name
    reefDesc  text      NOT NULL,     -- abbreviation, the text the lists show
    isReef    boolean   NOT NULL DEFAULT false,
    reefColor integer,                -- signed ARGB
    userCde   uuid,
    userDtm   timestamp NOT NULL DEFAULT now(),
    deleted   boolean   NOT NULL DEFAULT false
);

-- Columns by index: 1 name, 2 abbreviation, 3 is-reef flag, 4 colour.
CREATE OR REPLACE FUNCTION spGetReefs(pReefCde uuid DEFAULT NULL, pReefDesc text DEFAULT NULL, pReefName text DEFAULT NULL)
RETURNS TABLE ("reefCde" uuid, "reefName" text, "reefDesc" text, "isReef" boolean, "reefColor" integer, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT r.reefCde, r.reefName, r.reefDesc, r.isReef, r.reefColor, r.userCde, r.userDtm FROM Reefs r
    WHERE NOT r.deleted
      AND (pReefCde IS NULL OR r.reefCde = pReefCde)
      AND (pReefDesc IS NULL OR r.reefDesc = pReefDesc)
      AND (pReefName IS NULL OR r.reefName = pReefName)
    ORDER BY r.reefDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertReefs(pReefName text, pReefDesc text, pIsReef integer, pReefColor integer, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Reefs (reefName, reefDesc, isReef, reefColor, userCde, userDtm)
    VALUES (pReefName, pReefDesc, coalesce(pIsReef, 0) <> 0, pReefColor, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateReefs(pReefCde uuid, pReefName text, pReefDesc text, pIsReef integer, pReefColor integer, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Reefs SET reefName = pReefName, reefDesc = pReefDesc, isReef = coalesce(pIsReef, 0) <> 0, reefColor = pReefColor,
                     userCde = pUserCde, userDtm = now()
    WHERE reefCde = pReefCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteReefs(pReefCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Reefs SET deleted = true, userDtm = now() WHERE reefCde = pReefCde;
$$;

-- ---------------------------------------------------------------- Simple code/description lists
CREATE TABLE IF NOT EXISTS Panels (
    panelCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    panelDesc text      NOT NULL,
    userCde   uuid,
    userDtm   timestamp NOT NULL DEFAULT now(),
    deleted   boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetPanels(pPanelCde uuid DEFAULT NULL, pPanelDesc text DEFAULT NULL)
RETURNS TABLE ("panelCde" uuid, "panelDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT p.panelCde, p.panelDesc, p.userCde, p.userDtm FROM Panels p
    WHERE NOT p.deleted
      AND (pPanelCde IS NULL OR p.panelCde = pPanelCde)
      AND (pPanelDesc IS NULL OR p.panelDesc = pPanelDesc)
    ORDER BY p.panelDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertPanels(pPanelDesc text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Panels (panelDesc, userCde, userDtm) VALUES (pPanelDesc, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdatePanels(pPanelCde uuid, pPanelDesc text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Panels SET panelDesc = pPanelDesc, userCde = pUserCde, userDtm = now() WHERE panelCde = pPanelCde;
$$;

CREATE OR REPLACE FUNCTION spDeletePanels(pPanelCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Panels SET deleted = true, userDtm = now() WHERE panelCde = pPanelCde;
$$;

CREATE TABLE IF NOT EXISTS PersonTypes (
    personTypeCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    personTypeDesc text      NOT NULL,
    userCde        uuid,
    userDtm        timestamp NOT NULL DEFAULT now(),
    deleted        boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetPersonTypes(pPersonTypeCde uuid DEFAULT NULL, pPersonTypeDesc text DEFAULT NULL)
RETURNS TABLE ("personTypeCde" uuid, "personTypeDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT t.personTypeCde, t.personTypeDesc, t.userCde, t.userDtm FROM PersonTypes t
    WHERE NOT t.deleted
      AND (pPersonTypeCde IS NULL OR t.personTypeCde = pPersonTypeCde)
      AND (pPersonTypeDesc IS NULL OR t.personTypeDesc = pPersonTypeDesc)
    ORDER BY t.personTypeDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertPersonTypes(pPersonTypeDesc text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO PersonTypes (personTypeDesc, userCde, userDtm) VALUES (pPersonTypeDesc, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdatePersonTypes(pPersonTypeCde uuid, pPersonTypeDesc text, pUserCde uuid, pDeleted integer)
RETURNS void LANGUAGE sql AS $$
    UPDATE PersonTypes SET deleted = true, userCde = pUserCde, userDtm = now()
    WHERE personTypeCde = pPersonTypeCde AND pDeleted = 1;
    UPDATE PersonTypes SET personTypeDesc = pPersonTypeDesc, userCde = pUserCde, userDtm = now()
    WHERE personTypeCde = pPersonTypeCde AND coalesce(pDeleted, 0) <> 1;
$$;

CREATE TABLE IF NOT EXISTS RodTypes (
    rodTypeCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    rodTypeDesc text      NOT NULL,
    userCde     uuid,
    userDtm     timestamp NOT NULL DEFAULT now(),
    deleted     boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetRodTypes(pRodTypeCde uuid DEFAULT NULL, pRodTypeDesc text DEFAULT NULL)
RETURNS TABLE ("rodTypeCde" uuid, "rodTypeDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT r.rodTypeCde, r.rodTypeDesc, r.userCde, r.userDtm FROM RodTypes r
    WHERE NOT r.deleted
      AND (pRodTypeCde IS NULL OR r.rodTypeCde = pRodTypeCde)
      AND (pRodTypeDesc IS NULL OR r.rodTypeDesc = pRodTypeDesc)
    ORDER BY r.rodTypeDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertRodTypes(pRodTypeDesc text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO RodTypes (rodTypeDesc, userCde, userDtm) VALUES (pRodTypeDesc, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateRodTypes(pRodTypeCde uuid, pRodTypeDesc text, pUserCde uuid, pDeleted integer)
RETURNS void LANGUAGE sql AS $$
    UPDATE RodTypes SET deleted = true, userCde = pUserCde, userDtm = now()
    WHERE rodTypeCde = pRodTypeCde AND pDeleted = 1;
    UPDATE RodTypes SET rodTypeDesc = pRodTypeDesc, userCde = pUserCde, userDtm = now()
    WHERE rodTypeCde = pRodTypeCde AND coalesce(pDeleted, 0) <> 1;
$$;

-- ---------------------------------------------------------------- Companies
CREATE TABLE IF NOT EXISTS Companies (
    companyCde      uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    companyDesc     text      NOT NULL,
    companyTypeDesc text,                 -- e.g. 'Survey', 'Drilling', 'Laboratory'
    userCde         uuid,
    userDtm         timestamp NOT NULL DEFAULT now(),
    deleted         boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetCompanies(pCompanyCde uuid DEFAULT NULL, pCompanyDesc text DEFAULT NULL)
RETURNS TABLE ("companyCde" uuid, "companyDesc" text, "companyTypeDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT c.companyCde, c.companyDesc, c.companyTypeDesc, c.userCde, c.userDtm FROM Companies c
    WHERE NOT c.deleted
      AND (pCompanyCde IS NULL OR c.companyCde = pCompanyCde)
      AND (pCompanyDesc IS NULL OR c.companyDesc = pCompanyDesc)
    ORDER BY c.companyDesc;
$$;

-- ---------------------------------------------------------------- Persons
CREATE TABLE IF NOT EXISTS Persons (
    personCde     uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    surname       text      NOT NULL,
    firstName     text      NOT NULL,
    personTypeCde uuid,
    companyCde    uuid,
    systemUserCde uuid,                 -- the program user this person signs in as, if any
    userCde       uuid,
    userDtm       timestamp NOT NULL DEFAULT now(),
    deleted       boolean   NOT NULL DEFAULT false
);

-- "userDesc" is the name of the person's system user.
CREATE OR REPLACE FUNCTION spGetPersons(pPersonCde uuid DEFAULT NULL, pSurname text DEFAULT NULL, pFirstName text DEFAULT NULL,
                                        pPersonTypeCde uuid DEFAULT NULL, pCompanyCde uuid DEFAULT NULL)
RETURNS TABLE ("personCde" uuid, "surname" text, "firstName" text, "personTypeCde" uuid, "personTypeDesc" text,
               "companyCde" uuid, "companyDesc" text, "systemUserCde" uuid, "userDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT p.personCde, p.surname, p.firstName, p.personTypeCde, t.personTypeDesc,
           p.companyCde, c.companyDesc, p.systemUserCde, u.userName, p.userCde, p.userDtm
    FROM Persons p
    LEFT JOIN PersonTypes t ON t.personTypeCde = p.personTypeCde
    LEFT JOIN Companies c ON c.companyCde = p.companyCde
    LEFT JOIN Users u ON u.userCde = p.systemUserCde
    WHERE NOT p.deleted
      AND (pPersonCde IS NULL OR p.personCde = pPersonCde)
      AND (pSurname IS NULL OR p.surname = pSurname)
      AND (pFirstName IS NULL OR p.firstName = pFirstName)
      AND (pPersonTypeCde IS NULL OR p.personTypeCde = pPersonTypeCde)
      AND (pCompanyCde IS NULL OR p.companyCde = pCompanyCde)
    ORDER BY p.surname, p.firstName;
$$;

CREATE OR REPLACE FUNCTION spInsertPersons(pSurname text, pFirstName text, pPersonTypeCde uuid, pCompanyCde uuid,
                                           pSystemUserCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Persons (surname, firstName, personTypeCde, companyCde, systemUserCde, userCde, userDtm)
    VALUES (pSurname, pFirstName, pPersonTypeCde, pCompanyCde, pSystemUserCde, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdatePersons(pPersonCde uuid, pSurname text, pFirstName text, pPersonTypeCde uuid, pCompanyCde uuid,
                                           pSystemUserCde uuid, pUserCde uuid, pDeleted integer)
RETURNS void LANGUAGE sql AS $$
    UPDATE Persons SET deleted = true, userCde = pUserCde, userDtm = now()
    WHERE personCde = pPersonCde AND pDeleted = 1;
    UPDATE Persons SET surname = pSurname, firstName = pFirstName, personTypeCde = pPersonTypeCde, companyCde = pCompanyCde,
                       systemUserCde = pSystemUserCde, userCde = pUserCde, userDtm = now()
    WHERE personCde = pPersonCde AND coalesce(pDeleted, 0) <> 1;
$$;

-- ---------------------------------------------------------------- Projects and their phases
CREATE TABLE IF NOT EXISTS Projects (
    projectCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    projectDesc text      NOT NULL,
    userCde     uuid,
    userDtm     timestamp NOT NULL DEFAULT now(),
    deleted     boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetProjects(pProjectCde uuid DEFAULT NULL, pProjectDesc text DEFAULT NULL)
RETURNS TABLE ("projectCde" uuid, "projectDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT p.projectCde, p.projectDesc, p.userCde, p.userDtm FROM Projects p
    WHERE NOT p.deleted
      AND (pProjectCde IS NULL OR p.projectCde = pProjectCde)
      AND (pProjectDesc IS NULL OR p.projectDesc = pProjectDesc)
    ORDER BY p.projectDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertProjects(pProjectDesc text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Projects (projectDesc, userCde, userDtm) VALUES (pProjectDesc, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateProjects(pProjectCde uuid, pProjectDesc text, pUserCde uuid, pDeleted integer)
RETURNS void LANGUAGE sql AS $$
    UPDATE Projects SET deleted = true, userCde = pUserCde, userDtm = now()
    WHERE projectCde = pProjectCde AND pDeleted = 1;
    UPDATE Projects SET projectDesc = pProjectDesc, userCde = pUserCde, userDtm = now()
    WHERE projectCde = pProjectCde AND coalesce(pDeleted, 0) <> 1;
$$;

-- phaseDesc is at most 8 characters: the typed table the phases grid loads into allows no more.
CREATE TABLE IF NOT EXISTS ProjectsPhases (
    phaseCde   uuid       PRIMARY KEY DEFAULT gen_random_uuid(),
    projectCde uuid       NOT NULL,
    phaseDesc  varchar(8) NOT NULL,
    userCde    uuid,
    userDtm    timestamp  NOT NULL DEFAULT now(),
    deleted    boolean    NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetProjectsPhases(pPhaseCde uuid DEFAULT NULL, pProjectCde uuid DEFAULT NULL, pPhaseDesc text DEFAULT NULL)
RETURNS TABLE ("phaseCde" uuid, "projectCde" uuid, "phaseDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT f.phaseCde, f.projectCde, f.phaseDesc::text, f.userCde, f.userDtm FROM ProjectsPhases f
    WHERE NOT f.deleted
      AND (pPhaseCde IS NULL OR f.phaseCde = pPhaseCde)
      AND (pProjectCde IS NULL OR f.projectCde = pProjectCde)
      AND (pPhaseDesc IS NULL OR f.phaseDesc = pPhaseDesc)
    ORDER BY f.phaseDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertProjectsPhases(pProjectCde uuid, pPhaseDesc text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO ProjectsPhases (projectCde, phaseDesc, userCde, userDtm) VALUES (pProjectCde, pPhaseDesc, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateProjectsPhases(pPhaseCde uuid, pProjectCde uuid, pPhaseDesc text, pUserCde uuid, pDeleted integer)
RETURNS void LANGUAGE sql AS $$
    UPDATE ProjectsPhases SET deleted = true, userCde = pUserCde, userDtm = now()
    WHERE phaseCde = pPhaseCde AND pDeleted = 1;
    UPDATE ProjectsPhases SET projectCde = pProjectCde, phaseDesc = pPhaseDesc, userCde = pUserCde, userDtm = now()
    WHERE phaseCde = pPhaseCde AND coalesce(pDeleted, 0) <> 1;
$$;

-- ---------------------------------------------------------------- Stratigraphy types
-- stratNo at most 8 and stratDesc at most 32 characters, as the typed table of the grid allows.
CREATE TABLE IF NOT EXISTS StratigraphyTypes (
    stratTypeCde uuid        PRIMARY KEY DEFAULT gen_random_uuid(),
    stratNo      varchar(8)  NOT NULL,
    stratDesc    varchar(32) NOT NULL,
    profileColor integer,               -- signed ARGB
    profileImage bytea,
    userCde      uuid,
    userDtm      timestamp   NOT NULL DEFAULT now(),
    deleted      boolean     NOT NULL DEFAULT false
);

-- Arguments: code, description, number (the look-ups pass the description second).
CREATE OR REPLACE FUNCTION spGetStratigraphyTypes(pStratTypeCde uuid DEFAULT NULL, pStratDesc text DEFAULT NULL, pStratNo text DEFAULT NULL)
RETURNS TABLE ("stratTypeCde" uuid, "stratNo" text, "stratDesc" text, "userCde" uuid, "userDtm" timestamp,
               "profileColor" integer, "profileImage" bytea)
LANGUAGE sql STABLE AS $$
    SELECT s.stratTypeCde, s.stratNo::text, s.stratDesc::text, s.userCde, s.userDtm, s.profileColor, s.profileImage
    FROM StratigraphyTypes s
    WHERE NOT s.deleted
      AND (pStratTypeCde IS NULL OR s.stratTypeCde = pStratTypeCde)
      AND (pStratDesc IS NULL OR s.stratDesc = pStratDesc)
      AND (pStratNo IS NULL OR s.stratNo = pStratNo)
    ORDER BY s.stratNo, s.stratDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertStratigraphyTypes(pStratNo text, pStratDesc text, pProfileColor integer, pProfileImage bytea, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO StratigraphyTypes (stratNo, stratDesc, profileColor, profileImage, userCde, userDtm)
    VALUES (pStratNo, pStratDesc, pProfileColor, pProfileImage, pUserCde, now());
$$;

-- The edit form sends the colour (6 arguments); the list's Delete sends none (5 arguments).
CREATE OR REPLACE FUNCTION spUpdateStratigraphyTypes(pStratTypeCde uuid, pStratNo text, pStratDesc text, pProfileColor integer,
                                                     pUserCde uuid, pDeleted integer)
RETURNS void LANGUAGE sql AS $$
    UPDATE StratigraphyTypes SET deleted = true, userCde = pUserCde, userDtm = now()
    WHERE stratTypeCde = pStratTypeCde AND pDeleted = 1;
    UPDATE StratigraphyTypes SET stratNo = pStratNo, stratDesc = pStratDesc, profileColor = pProfileColor, userCde = pUserCde, userDtm = now()
    WHERE stratTypeCde = pStratTypeCde AND coalesce(pDeleted, 0) <> 1;
$$;

CREATE OR REPLACE FUNCTION spUpdateStratigraphyTypesImage(pStratTypeCde uuid, pImage bytea)
RETURNS void LANGUAGE sql AS $$
    UPDATE StratigraphyTypes SET profileImage = pImage, userDtm = now() WHERE stratTypeCde = pStratTypeCde;
$$;

-- ---------------------------------------------------------------- Mine workings
CREATE TABLE IF NOT EXISTS Shafts (
    shaftCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    shaftDesc text      NOT NULL,
    userCde   uuid,
    userDtm   timestamp NOT NULL DEFAULT now(),
    deleted   boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetShafts(pShaftCde uuid DEFAULT NULL, pShaftDesc text DEFAULT NULL)
RETURNS TABLE ("shaftCde" uuid, "shaftDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT s.shaftCde, s.shaftDesc, s.userCde, s.userDtm FROM Shafts s
    WHERE NOT s.deleted
      AND (pShaftCde IS NULL OR s.shaftCde = pShaftCde)
      AND (pShaftDesc IS NULL OR s.shaftDesc = pShaftDesc)
    ORDER BY s.shaftDesc;
$$;

CREATE TABLE IF NOT EXISTS Levels (
    levelCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    levelDesc text      NOT NULL,
    userCde   uuid,
    userDtm   timestamp NOT NULL DEFAULT now(),
    deleted   boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetLevels(pLevelCde uuid DEFAULT NULL, pLevelDesc text DEFAULT NULL)
RETURNS TABLE ("levelCde" uuid, "levelDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT l.levelCde, l.levelDesc, l.userCde, l.userDtm FROM Levels l
    WHERE NOT l.deleted
      AND (pLevelCde IS NULL OR l.levelCde = pLevelCde)
      AND (pLevelDesc IS NULL OR l.levelDesc = pLevelDesc)
    ORDER BY l.levelDesc;
$$;

CREATE TABLE IF NOT EXISTS Lines (
    lineCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    lineDesc text      NOT NULL,
    userCde  uuid,
    userDtm  timestamp NOT NULL DEFAULT now(),
    deleted  boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetLines(pLineCde uuid DEFAULT NULL, pLineDesc text DEFAULT NULL)
RETURNS TABLE ("lineCde" uuid, "lineDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT l.lineCde, l.lineDesc, l.userCde, l.userDtm FROM Lines l
    WHERE NOT l.deleted
      AND (pLineCde IS NULL OR l.lineCde = pLineCde)
      AND (pLineDesc IS NULL OR l.lineDesc = pLineDesc)
    ORDER BY l.lineDesc;
$$;

CREATE TABLE IF NOT EXISTS Directions (
    directionCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    directionDesc text      NOT NULL,
    userCde       uuid,
    userDtm       timestamp NOT NULL DEFAULT now(),
    deleted       boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetDirections(pDirectionCde uuid DEFAULT NULL, pDirectionDesc text DEFAULT NULL)
RETURNS TABLE ("directionCde" uuid, "directionDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT d.directionCde, d.directionDesc, d.userCde, d.userDtm FROM Directions d
    WHERE NOT d.deleted
      AND (pDirectionCde IS NULL OR d.directionCde = pDirectionCde)
      AND (pDirectionDesc IS NULL OR d.directionDesc = pDirectionDesc)
    ORDER BY d.directionDesc;
$$;

CREATE TABLE IF NOT EXISTS WorkingPlaces (
    workingPlaceCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    workingPlaceDesc text      NOT NULL,
    otherDesc        text,
    otherAlias       text,
    shaftCde         uuid,
    levelCde         uuid,
    directionCde     uuid,
    lineCde          uuid,
    panelCde         uuid,
    userCde          uuid,
    userDtm          timestamp NOT NULL DEFAULT now(),
    deleted          boolean   NOT NULL DEFAULT false
);

-- Columns by index: 1 name, 2 other name, 3 shaft, 4 level, 5 direction, 6 line, 7 panel.
CREATE OR REPLACE FUNCTION spGetWorkingPlaces(pWorkingPlaceCde uuid DEFAULT NULL, pWorkingPlaceDesc text DEFAULT NULL,
                                              pOtherDesc text DEFAULT NULL, pOtherAlias text DEFAULT NULL)
RETURNS TABLE ("workingPlaceCde" uuid, "workingPlaceDesc" text, "otherDesc" text, "shaftDesc" text, "levelDesc" text,
               "directionDesc" text, "lineDesc" text, "panelDesc" text, "otherAlias" text,
               "shaftCde" uuid, "levelCde" uuid, "directionCde" uuid, "lineCde" uuid, "panelCde" uuid,
               "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT w.workingPlaceCde, w.workingPlaceDesc, w.otherDesc, s.shaftDesc, l.levelDesc, d.directionDesc, n.lineDesc, p.panelDesc,
           w.otherAlias, w.shaftCde, w.levelCde, w.directionCde, w.lineCde, w.panelCde, w.userCde, w.userDtm
    FROM WorkingPlaces w
    LEFT JOIN Shafts s ON s.shaftCde = w.shaftCde
    LEFT JOIN Levels l ON l.levelCde = w.levelCde
    LEFT JOIN Directions d ON d.directionCde = w.directionCde
    LEFT JOIN Lines n ON n.lineCde = w.lineCde
    LEFT JOIN Panels p ON p.panelCde = w.panelCde
    WHERE NOT w.deleted
      AND (pWorkingPlaceCde IS NULL OR w.workingPlaceCde = pWorkingPlaceCde)
      AND (pWorkingPlaceDesc IS NULL OR w.workingPlaceDesc = pWorkingPlaceDesc)
      AND (pOtherDesc IS NULL OR w.otherDesc = pOtherDesc)
      AND (pOtherAlias IS NULL OR w.otherAlias = pOtherAlias)
    ORDER BY w.workingPlaceDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertWorkingPlaces(pWorkingPlaceDesc text, pOtherDesc text, pShaftCde uuid, pLevelCde uuid,
                                                 pDirectionCde uuid, pLineCde uuid, pPanelCde uuid, pUserCde uuid, pOtherAlias text)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO WorkingPlaces (workingPlaceDesc, otherDesc, shaftCde, levelCde, directionCde, lineCde, panelCde, otherAlias, userCde, userDtm)
    VALUES (pWorkingPlaceDesc, pOtherDesc, pShaftCde, pLevelCde, pDirectionCde, pLineCde, pPanelCde, pOtherAlias, pUserCde, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateWorkingPlaces(pWorkingPlaceCde uuid, pWorkingPlaceDesc text, pOtherDesc text, pShaftCde uuid, pLevelCde uuid,
                                                 pDirectionCde uuid, pLineCde uuid, pPanelCde uuid, pUserCde uuid, pOtherAlias text)
RETURNS void LANGUAGE sql AS $$
    UPDATE WorkingPlaces SET workingPlaceDesc = pWorkingPlaceDesc, otherDesc = pOtherDesc, shaftCde = pShaftCde, levelCde = pLevelCde,
                             directionCde = pDirectionCde, lineCde = pLineCde, panelCde = pPanelCde, otherAlias = pOtherAlias,
                             userCde = pUserCde, userDtm = now()
    WHERE workingPlaceCde = pWorkingPlaceCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteWorkingPlaces(pWorkingPlaceCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE WorkingPlaces SET deleted = true, userDtm = now() WHERE workingPlaceCde = pWorkingPlaceCde;
$$;

-- ---------------------------------------------------------------- Settings (one row)
-- setting0..setting10 are the numeric options, userDefined1..10 the user-defined field names
-- (1..5 also caption the five user-defined geology lists).
CREATE TABLE IF NOT EXISTS Settings (
    settingsId   integer PRIMARY KEY DEFAULT 1 CHECK (settingsId = 1),
    setting0     double precision NOT NULL DEFAULT 0,
    setting1     double precision NOT NULL DEFAULT 0,
    setting2     double precision NOT NULL DEFAULT 0,
    setting3     double precision NOT NULL DEFAULT 0,
    setting4     double precision NOT NULL DEFAULT 0,
    setting5     double precision NOT NULL DEFAULT 0,
    setting6     double precision NOT NULL DEFAULT 0,
    setting7     double precision NOT NULL DEFAULT 0,
    setting8     double precision NOT NULL DEFAULT 0,
    setting9     double precision NOT NULL DEFAULT 0,
    setting10    double precision NOT NULL DEFAULT 0,
    userDefined1 text, userDefined2 text, userDefined3 text, userDefined4 text, userDefined5 text,
    userDefined6 text, userDefined7 text, userDefined8 text, userDefined9 text, userDefined10 text,
    userDtm      timestamp NOT NULL DEFAULT now()
);

CREATE OR REPLACE FUNCTION spGetSettings()
RETURNS TABLE ("setting0" double precision, "setting1" double precision, "setting2" double precision, "setting3" double precision,
               "setting4" double precision, "setting5" double precision, "setting6" double precision, "setting7" double precision,
               "setting8" double precision, "setting9" double precision, "setting10" double precision,
               "userDefined1" text, "userDefined2" text, "userDefined3" text, "userDefined4" text, "userDefined5" text,
               "userDefined6" text, "userDefined7" text, "userDefined8" text, "userDefined9" text, "userDefined10" text)
LANGUAGE sql STABLE AS $$
    SELECT s.setting0, s.setting1, s.setting2, s.setting3, s.setting4, s.setting5, s.setting6, s.setting7, s.setting8, s.setting9, s.setting10,
           s.userDefined1, s.userDefined2, s.userDefined3, s.userDefined4, s.userDefined5,
           s.userDefined6, s.userDefined7, s.userDefined8, s.userDefined9, s.userDefined10
    FROM Settings s WHERE s.settingsId = 1;
$$;

CREATE OR REPLACE FUNCTION spUpdateSettings(
    p0 double precision, p1 double precision, p2 double precision, p3 double precision, p4 double precision, p5 double precision,
    p6 double precision, p7 double precision, p8 double precision, p9 double precision, p10 double precision,
    pField1 text, pField2 text, pField3 text, pField4 text, pField5 text,
    pField6 text, pField7 text, pField8 text, pField9 text, pField10 text)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Settings (settingsId) VALUES (1) ON CONFLICT (settingsId) DO NOTHING;
    UPDATE Settings SET setting0 = coalesce(p0, 0), setting1 = coalesce(p1, 0), setting2 = coalesce(p2, 0), setting3 = coalesce(p3, 0),
                        setting4 = coalesce(p4, 0), setting5 = coalesce(p5, 0), setting6 = coalesce(p6, 0), setting7 = coalesce(p7, 0),
                        setting8 = coalesce(p8, 0), setting9 = coalesce(p9, 0), setting10 = coalesce(p10, 0),
                        userDefined1 = pField1, userDefined2 = pField2, userDefined3 = pField3, userDefined4 = pField4,
                        userDefined5 = pField5, userDefined6 = pField6, userDefined7 = pField7, userDefined8 = pField8,
                        userDefined9 = pField9, userDefined10 = pField10, userDtm = now()
    WHERE settingsId = 1;
$$;

-- ---------------------------------------------------------------- User-defined geology lists 1..5
-- One table; listNo says which list a row belongs to. The screen keys renames and deletes on
-- the hidden code column, so those arguments take the code (its text) or, failing that, the name.
CREATE TABLE IF NOT EXISTS GeologyUserDefined (
    userDefinedCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    listNo          integer   NOT NULL CHECK (listNo BETWEEN 1 AND 5),
    userDefinedDesc text      NOT NULL,
    userDtm         timestamp NOT NULL DEFAULT now(),
    deleted         boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetGeologyUserDefinedList(pListNo integer, pCde uuid, pDesc text)
RETURNS TABLE ("userDefinedCde" uuid, "userDefinedDesc" text, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT g.userDefinedCde, g.userDefinedDesc, g.userDtm FROM GeologyUserDefined g
    WHERE NOT g.deleted AND g.listNo = pListNo
      AND (pCde IS NULL OR g.userDefinedCde = pCde)
      AND (pDesc IS NULL OR g.userDefinedDesc = pDesc)
    ORDER BY g.userDefinedDesc;
$$;

CREATE OR REPLACE FUNCTION spInsertGeologyUserDefinedList(pListNo integer, pDesc text)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO GeologyUserDefined (listNo, userDefinedDesc, userDtm) VALUES (pListNo, pDesc, now());
$$;

CREATE OR REPLACE FUNCTION spUpdateGeologyUserDefinedList(pListNo integer, pOld text, pNewDesc text)
RETURNS void LANGUAGE sql AS $$
    UPDATE GeologyUserDefined SET userDefinedDesc = pNewDesc, userDtm = now()
    WHERE listNo = pListNo AND NOT deleted AND (userDefinedCde::text = lower(pOld) OR userDefinedDesc = pOld);
$$;

CREATE OR REPLACE FUNCTION spDeleteGeologyUserDefinedList(pListNo integer, pOld text)
RETURNS void LANGUAGE sql AS $$
    UPDATE GeologyUserDefined SET deleted = true, userDtm = now()
    WHERE listNo = pListNo AND NOT deleted AND (userDefinedCde::text = lower(pOld) OR userDefinedDesc = pOld);
$$;

CREATE OR REPLACE FUNCTION spGetGeologyUserDefined1(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("userDefinedCde" uuid, "userDefinedDesc" text, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$ SELECT * FROM spGetGeologyUserDefinedList(1, pCde, pDesc); $$;
CREATE OR REPLACE FUNCTION spGetGeologyUserDefined2(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("userDefinedCde" uuid, "userDefinedDesc" text, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$ SELECT * FROM spGetGeologyUserDefinedList(2, pCde, pDesc); $$;
CREATE OR REPLACE FUNCTION spGetGeologyUserDefined3(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("userDefinedCde" uuid, "userDefinedDesc" text, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$ SELECT * FROM spGetGeologyUserDefinedList(3, pCde, pDesc); $$;
CREATE OR REPLACE FUNCTION spGetGeologyUserDefined4(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("userDefinedCde" uuid, "userDefinedDesc" text, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$ SELECT * FROM spGetGeologyUserDefinedList(4, pCde, pDesc); $$;
CREATE OR REPLACE FUNCTION spGetGeologyUserDefined5(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("userDefinedCde" uuid, "userDefinedDesc" text, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$ SELECT * FROM spGetGeologyUserDefinedList(5, pCde, pDesc); $$;

CREATE OR REPLACE FUNCTION spInsertGeologyUserDefined1(pDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spInsertGeologyUserDefinedList(1, pDesc); $$;
CREATE OR REPLACE FUNCTION spInsertGeologyUserDefined2(pDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spInsertGeologyUserDefinedList(2, pDesc); $$;
CREATE OR REPLACE FUNCTION spInsertGeologyUserDefined3(pDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spInsertGeologyUserDefinedList(3, pDesc); $$;
CREATE OR REPLACE FUNCTION spInsertGeologyUserDefined4(pDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spInsertGeologyUserDefinedList(4, pDesc); $$;
CREATE OR REPLACE FUNCTION spInsertGeologyUserDefined5(pDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spInsertGeologyUserDefinedList(5, pDesc); $$;

CREATE OR REPLACE FUNCTION spUpdateGeologyUserDefined1(pOld text, pNewDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spUpdateGeologyUserDefinedList(1, pOld, pNewDesc); $$;
CREATE OR REPLACE FUNCTION spUpdateGeologyUserDefined2(pOld text, pNewDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spUpdateGeologyUserDefinedList(2, pOld, pNewDesc); $$;
CREATE OR REPLACE FUNCTION spUpdateGeologyUserDefined3(pOld text, pNewDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spUpdateGeologyUserDefinedList(3, pOld, pNewDesc); $$;
CREATE OR REPLACE FUNCTION spUpdateGeologyUserDefined4(pOld text, pNewDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spUpdateGeologyUserDefinedList(4, pOld, pNewDesc); $$;
CREATE OR REPLACE FUNCTION spUpdateGeologyUserDefined5(pOld text, pNewDesc text) RETURNS void LANGUAGE sql AS $$ SELECT spUpdateGeologyUserDefinedList(5, pOld, pNewDesc); $$;

CREATE OR REPLACE FUNCTION spDeleteGeologyUserDefined1(pOld text) RETURNS void LANGUAGE sql AS $$ SELECT spDeleteGeologyUserDefinedList(1, pOld); $$;
CREATE OR REPLACE FUNCTION spDeleteGeologyUserDefined2(pOld text) RETURNS void LANGUAGE sql AS $$ SELECT spDeleteGeologyUserDefinedList(2, pOld); $$;
CREATE OR REPLACE FUNCTION spDeleteGeologyUserDefined3(pOld text) RETURNS void LANGUAGE sql AS $$ SELECT spDeleteGeologyUserDefinedList(3, pOld); $$;
CREATE OR REPLACE FUNCTION spDeleteGeologyUserDefined4(pOld text) RETURNS void LANGUAGE sql AS $$ SELECT spDeleteGeologyUserDefinedList(4, pOld); $$;
CREATE OR REPLACE FUNCTION spDeleteGeologyUserDefined5(pOld text) RETURNS void LANGUAGE sql AS $$ SELECT spDeleteGeologyUserDefinedList(5, pOld); $$;

-- ---------------------------------------------------------------- Seed rows
-- Each list is seeded only while it is empty; rows are written by the seed user admin.
INSERT INTO Settings (settingsId) VALUES (1) ON CONFLICT (settingsId) DO NOTHING;

INSERT INTO UnitsOfMeasureTypes (uomTypeDesc, userCde)
SELECT v.d, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('Length'), ('Grade'), ('Mass'), ('Angle')) v(d)
WHERE NOT EXISTS (SELECT 1 FROM UnitsOfMeasureTypes);

INSERT INTO UnitsOfMeasure (uomDesc, uomTypeCde, userCde)
SELECT v.d, (SELECT t.uomTypeCde FROM UnitsOfMeasureTypes t WHERE t.uomTypeDesc = v.t AND NOT t.deleted LIMIT 1),
       (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('m', 'Length'), ('cm', 'Length'), ('mm', 'Length'), ('ft', 'Length'),
             ('g/t', 'Grade'), ('%', 'Grade'), ('ppm', 'Grade'), ('kg', 'Mass'), ('deg', 'Angle')) v(d, t)
WHERE NOT EXISTS (SELECT 1 FROM UnitsOfMeasure);

INSERT INTO Minerals (mineralDesc, mineralAbbr, userCde)
SELECT v.d, v.a, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('Gold', 'Au'), ('Silver', 'Ag'), ('Uranium', 'U3O8'), ('Platinum', 'Pt')) v(d, a)
WHERE NOT EXISTS (SELECT 1 FROM Minerals);

INSERT INTO Reefs (reefName, reefDesc, isReef, reefColor, userCde)
SELECT v.n, v.d, v.r, v.c, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('Main Reef', 'MR', true, -256), ('Leader Reef', 'LR', true, -23296), ('Footwall Quartzite', 'FWQ', false, -8355712)) v(n, d, r, c)
WHERE NOT EXISTS (SELECT 1 FROM Reefs);

INSERT INTO Lithology (lithologyDesc, profileColor, userCde)
SELECT v.d, v.c, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('Quartzite', -2894893), ('Conglomerate', -5952982), ('Shale', -12566464), ('Lava', -7667712)) v(d, c)
WHERE NOT EXISTS (SELECT 1 FROM Lithology);

INSERT INTO StratigraphyTypes (stratNo, stratDesc, profileColor, userCde)
SELECT v.n, v.d, v.c, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('1', 'Hangingwall', -16776961), ('2', 'Reef', -256), ('3', 'Footwall', -8355712)) v(n, d, c)
WHERE NOT EXISTS (SELECT 1 FROM StratigraphyTypes);

INSERT INTO PersonTypes (personTypeDesc, userCde)
SELECT v.d, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('Geologist'), ('Sampler'), ('Surveyor')) v(d)
WHERE NOT EXISTS (SELECT 1 FROM PersonTypes);

INSERT INTO RodTypes (rodTypeDesc, userCde)
SELECT v.d, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('AQ'), ('BQ'), ('NQ'), ('HQ')) v(d)
WHERE NOT EXISTS (SELECT 1 FROM RodTypes);

INSERT INTO Companies (companyDesc, companyTypeDesc, userCde)
SELECT v.d, v.t, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('Company Survey Department', 'Survey'), ('Contract Drilling', 'Drilling'), ('Assay Laboratory', 'Laboratory')) v(d, t)
WHERE NOT EXISTS (SELECT 1 FROM Companies);

INSERT INTO Shafts (shaftDesc, userCde)
SELECT v.d, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('No 1 Shaft'), ('No 2 Shaft'), ('Vent Shaft')) v(d)
WHERE NOT EXISTS (SELECT 1 FROM Shafts);

INSERT INTO Levels (levelDesc, userCde)
SELECT v.d, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('10 Level'), ('12 Level'), ('14 Level')) v(d)
WHERE NOT EXISTS (SELECT 1 FROM Levels);

INSERT INTO Lines (lineDesc, userCde)
SELECT v.d, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('Line 1'), ('Line 2'), ('Line 3')) v(d)
WHERE NOT EXISTS (SELECT 1 FROM Lines);

INSERT INTO Directions (directionDesc, userCde)
SELECT v.d, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('North'), ('South'), ('East'), ('West')) v(d)
WHERE NOT EXISTS (SELECT 1 FROM Directions);

INSERT INTO Panels (panelDesc, userCde)
SELECT v.d, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
FROM (VALUES ('Panel 1'), ('Panel 2'), ('Panel 3')) v(d)
WHERE NOT EXISTS (SELECT 1 FROM Panels);
