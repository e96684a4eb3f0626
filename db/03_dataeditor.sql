-- Data editor: collars and their assays, grades, core info, geology, recovery, stratigraphy and
-- downhole surveys; desurvey data sets and their filters; the editor's own look-up lists.
-- Rows are soft-deleted (deleted = true) and left out of the spGetX results.

-- Look-up lists: column 0 the code, column 1 the text.
CREATE TABLE IF NOT EXISTS BoreholeTypes (
    boreholeTypeCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    boreholeTypeDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO BoreholeTypes (boreholeTypeDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Diamond core'), ('Reverse circulation'), ('Percussion'), ('Underground')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM BoreholeTypes x WHERE x.boreholeTypeDesc = s.v);

CREATE OR REPLACE FUNCTION spGetBoreholeTypes(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("boreholeTypeCde" uuid, "boreholeTypeDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.boreholeTypeCde, x.boreholeTypeDesc FROM BoreholeTypes x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.boreholeTypeCde = pCde)
      AND (pDesc IS NULL OR x.boreholeTypeDesc = pDesc)
    ORDER BY x.boreholeTypeDesc;
$$;

CREATE TABLE IF NOT EXISTS CoordinateSystems (
    coordSysCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    coordSysDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO CoordinateSystems (coordSysDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('WGS84 geographic'), ('Hart94 Lo27'), ('Hart94 Lo29'), ('Local mine grid')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM CoordinateSystems x WHERE x.coordSysDesc = s.v);

CREATE OR REPLACE FUNCTION spGetCoordinateSystems(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("coordSysCde" uuid, "coordSysDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.coordSysCde, x.coordSysDesc FROM CoordinateSystems x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.coordSysCde = pCde)
      AND (pDesc IS NULL OR x.coordSysDesc = pDesc)
    ORDER BY x.coordSysDesc;
$$;

CREATE TABLE IF NOT EXISTS SurveyMethods (
    surveyMethodCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    surveyMethodDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO SurveyMethods (surveyMethodDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Differential GPS'), ('Total station'), ('Theodolite'), ('Handheld GPS')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM SurveyMethods x WHERE x.surveyMethodDesc = s.v);

CREATE OR REPLACE FUNCTION spGetSurveyMethods(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("surveyMethodCde" uuid, "surveyMethodDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.surveyMethodCde, x.surveyMethodDesc FROM SurveyMethods x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.surveyMethodCde = pCde)
      AND (pDesc IS NULL OR x.surveyMethodDesc = pDesc)
    ORDER BY x.surveyMethodDesc;
$$;

CREATE TABLE IF NOT EXISTS Stratification (
    stratificationCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    stratificationDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO Stratification (stratificationDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Massive'), ('Planar bedded'), ('Cross bedded'), ('Laminated')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM Stratification x WHERE x.stratificationDesc = s.v);

CREATE OR REPLACE FUNCTION spGetStratification(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("stratificationCde" uuid, "stratificationDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.stratificationCde, x.stratificationDesc FROM Stratification x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.stratificationCde = pCde)
      AND (pDesc IS NULL OR x.stratificationDesc = pDesc)
    ORDER BY x.stratificationDesc;
$$;

CREATE TABLE IF NOT EXISTS PebbleAssemblage (
    assemblageCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    assemblageDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebbleAssemblage (assemblageDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Oligomictic'), ('Polymictic')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebbleAssemblage x WHERE x.assemblageDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebbleAssemblage(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("assemblageCde" uuid, "assemblageDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.assemblageCde, x.assemblageDesc FROM PebbleAssemblage x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.assemblageCde = pCde)
      AND (pDesc IS NULL OR x.assemblageDesc = pDesc)
    ORDER BY x.assemblageDesc;
$$;

CREATE TABLE IF NOT EXISTS PebbleColouring (
    colouringCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    colouringDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebbleColouring (colouringDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('White'), ('Grey'), ('Smoky'), ('Black')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebbleColouring x WHERE x.colouringDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebbleColouring(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("colouringCde" uuid, "colouringDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.colouringCde, x.colouringDesc FROM PebbleColouring x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.colouringCde = pCde)
      AND (pDesc IS NULL OR x.colouringDesc = pDesc)
    ORDER BY x.colouringDesc;
$$;

CREATE TABLE IF NOT EXISTS PebbleContact (
    contactCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    contactDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebbleContact (contactDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Sharp'), ('Gradational'), ('Erosional')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebbleContact x WHERE x.contactDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebbleContact(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("contactCde" uuid, "contactDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.contactCde, x.contactDesc FROM PebbleContact x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.contactCde = pCde)
      AND (pDesc IS NULL OR x.contactDesc = pDesc)
    ORDER BY x.contactDesc;
$$;

CREATE TABLE IF NOT EXISTS PebbleGrading (
    gradingCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    gradingDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebbleGrading (gradingDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Normal'), ('Reverse'), ('Ungraded')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebbleGrading x WHERE x.gradingDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebbleGrading(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("gradingCde" uuid, "gradingDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.gradingCde, x.gradingDesc FROM PebbleGrading x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.gradingCde = pCde)
      AND (pDesc IS NULL OR x.gradingDesc = pDesc)
    ORDER BY x.gradingDesc;
$$;

CREATE TABLE IF NOT EXISTS PebbleMaturity (
    maturityCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    maturityDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebbleMaturity (maturityDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Immature'), ('Submature'), ('Mature')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebbleMaturity x WHERE x.maturityDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebbleMaturity(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("maturityCde" uuid, "maturityDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.maturityCde, x.maturityDesc FROM PebbleMaturity x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.maturityCde = pCde)
      AND (pDesc IS NULL OR x.maturityDesc = pDesc)
    ORDER BY x.maturityDesc;
$$;

CREATE TABLE IF NOT EXISTS PebbleOccurrence (
    occurrenceCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    occurrenceDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebbleOccurrence (occurrenceDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Scattered'), ('Stringer'), ('Band')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebbleOccurrence x WHERE x.occurrenceDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebbleOccurrence(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("occurrenceCde" uuid, "occurrenceDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.occurrenceCde, x.occurrenceDesc FROM PebbleOccurrence x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.occurrenceCde = pCde)
      AND (pDesc IS NULL OR x.occurrenceDesc = pDesc)
    ORDER BY x.occurrenceDesc;
$$;

CREATE TABLE IF NOT EXISTS PebblePacking (
    packingCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    packingDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebblePacking (packingDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Open'), ('Close'), ('Matrix supported'), ('Clast supported')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebblePacking x WHERE x.packingDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebblePacking(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("packingCde" uuid, "packingDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.packingCde, x.packingDesc FROM PebblePacking x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.packingCde = pCde)
      AND (pDesc IS NULL OR x.packingDesc = pDesc)
    ORDER BY x.packingDesc;
$$;

CREATE TABLE IF NOT EXISTS PebblePosition (
    positionCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    positionDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebblePosition (positionDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Top'), ('Middle'), ('Bottom')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebblePosition x WHERE x.positionDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebblePosition(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("positionCde" uuid, "positionDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.positionCde, x.positionDesc FROM PebblePosition x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.positionCde = pCde)
      AND (pDesc IS NULL OR x.positionDesc = pDesc)
    ORDER BY x.positionDesc;
$$;

CREATE TABLE IF NOT EXISTS PebbleRoundness (
    roundnessCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    roundnessDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebbleRoundness (roundnessDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Angular'), ('Subangular'), ('Subrounded'), ('Rounded')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebbleRoundness x WHERE x.roundnessDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebbleRoundness(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("roundnessCde" uuid, "roundnessDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.roundnessCde, x.roundnessDesc FROM PebbleRoundness x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.roundnessCde = pCde)
      AND (pDesc IS NULL OR x.roundnessDesc = pDesc)
    ORDER BY x.roundnessDesc;
$$;

CREATE TABLE IF NOT EXISTS PebbleSorting (
    sortingCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    sortingDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebbleSorting (sortingDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Poor'), ('Moderate'), ('Good')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebbleSorting x WHERE x.sortingDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebbleSorting(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("sortingCde" uuid, "sortingDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.sortingCde, x.sortingDesc FROM PebbleSorting x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.sortingCde = pCde)
      AND (pDesc IS NULL OR x.sortingDesc = pDesc)
    ORDER BY x.sortingDesc;
$$;

CREATE TABLE IF NOT EXISTS PebbleWeathering (
    weatheringCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    weatheringDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO PebbleWeathering (weatheringDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Fresh'), ('Slightly weathered'), ('Highly weathered')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM PebbleWeathering x WHERE x.weatheringDesc = s.v);

CREATE OR REPLACE FUNCTION spGetPebbleWeathering(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("weatheringCde" uuid, "weatheringDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.weatheringCde, x.weatheringDesc FROM PebbleWeathering x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.weatheringCde = pCde)
      AND (pDesc IS NULL OR x.weatheringDesc = pDesc)
    ORDER BY x.weatheringDesc;
$$;

CREATE TABLE IF NOT EXISTS MineralTypes (
    mineralTypeCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    mineralTypeDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO MineralTypes (mineralTypeDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Pyrite'), ('Uraninite'), ('Carbon'), ('Chlorite')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM MineralTypes x WHERE x.mineralTypeDesc = s.v);

CREATE OR REPLACE FUNCTION spGetMineralTypes(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("mineralTypeCde" uuid, "mineralTypeDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.mineralTypeCde, x.mineralTypeDesc FROM MineralTypes x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.mineralTypeCde = pCde)
      AND (pDesc IS NULL OR x.mineralTypeDesc = pDesc)
    ORDER BY x.mineralTypeDesc;
$$;

CREATE TABLE IF NOT EXISTS CoreBearingAngleTypes (
    coreBearingAngleTypeCde uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    coreBearingTypeDesc text NOT NULL,
    userCde uuid,
    userDtm timestamp NOT NULL DEFAULT now(),
    deleted boolean NOT NULL DEFAULT false
);
INSERT INTO CoreBearingAngleTypes (coreBearingTypeDesc, userCde)
SELECT s.v, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Bedding'), ('Joint'), ('Fault'), ('Vein')) s(v)
WHERE NOT EXISTS (SELECT 1 FROM CoreBearingAngleTypes x WHERE x.coreBearingTypeDesc = s.v);

CREATE OR REPLACE FUNCTION spGetCoreBearingAngleTypes(pCde uuid DEFAULT NULL, pDesc text DEFAULT NULL)
RETURNS TABLE ("coreBearingAngleTypeCde" uuid, "coreBearingTypeDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT x.coreBearingAngleTypeCde, x.coreBearingTypeDesc FROM CoreBearingAngleTypes x
    WHERE NOT x.deleted
      AND (pCde IS NULL OR x.coreBearingAngleTypeCde = pCde)
      AND (pDesc IS NULL OR x.coreBearingTypeDesc = pDesc)
    ORDER BY x.coreBearingTypeDesc;
$$;

-- Farms.
CREATE TABLE IF NOT EXISTS Farms (
    farmCde       uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    farmDesc      text      NOT NULL,
    farmNo        text,
    farmPortion   text,
    farmPortionNo text,
    userCde       uuid,
    userDtm       timestamp NOT NULL DEFAULT now(),
    deleted       boolean   NOT NULL DEFAULT false
);
INSERT INTO Farms (farmDesc, farmNo, farmPortion, farmPortionNo, userCde)
SELECT s.*, (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1) FROM (VALUES ('Driefontein', '113', 'Remaining extent', '0'),
                        ('Elandsrand', '355', 'Portion', '2'),
                        ('Kalbasfontein', '284', 'Portion', '7')) s(d, n, p, pn)
WHERE NOT EXISTS (SELECT 1 FROM Farms f WHERE f.farmDesc = s.d);

CREATE OR REPLACE FUNCTION spGetFarms(pFarmCde uuid DEFAULT NULL, pFarmDesc text DEFAULT NULL, pFarmNo text DEFAULT NULL,
                                      pFarmPortion text DEFAULT NULL, pFarmPortionNo text DEFAULT NULL)
RETURNS TABLE ("farmCde" uuid, "farmDesc" text, "farmNo" text, "farmPortion" text, "farmPortionNo" text,
               "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT f.farmCde, f.farmDesc, f.farmNo, f.farmPortion, f.farmPortionNo, f.userCde, f.userDtm
    FROM Farms f
    WHERE NOT f.deleted
      AND (pFarmCde IS NULL OR f.farmCde = pFarmCde)
      AND (pFarmDesc IS NULL OR f.farmDesc = pFarmDesc)
      AND (pFarmNo IS NULL OR f.farmNo = pFarmNo)
      AND (pFarmPortion IS NULL OR f.farmPortion = pFarmPortion)
      AND (pFarmPortionNo IS NULL OR f.farmPortionNo = pFarmPortionNo)
    ORDER BY f.farmDesc;
$$;

-- Updates the farm (a new one when pFarmCde is NULL); pDeleted 1 deletes it.
CREATE OR REPLACE FUNCTION spUpdateFarms(pFarmCde uuid, pFarmDesc text, pFarmNo text, pFarmPortion text,
                                         pFarmPortionNo text, pUserCde uuid, pDeleted integer DEFAULT 0)
RETURNS void LANGUAGE sql AS $$
    UPDATE Farms SET farmDesc = pFarmDesc, farmNo = pFarmNo, farmPortion = pFarmPortion,
                     farmPortionNo = pFarmPortionNo, userCde = pUserCde, userDtm = now(),
                     deleted = COALESCE(pDeleted, 0) <> 0
    WHERE farmCde = pFarmCde;
    INSERT INTO Farms (farmDesc, farmNo, farmPortion, farmPortionNo, userCde)
    SELECT pFarmDesc, pFarmNo, pFarmPortion, pFarmPortionNo, pUserCde
    WHERE pFarmCde IS NULL AND COALESCE(pDeleted, 0) = 0;
$$;

-- Collars.
CREATE TABLE IF NOT EXISTS Collars (
    collarCde          uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    boreholeID         text      NOT NULL,
    boreholeOriginalID text,
    deflectionID       text,
    boreholeTypeCde    uuid,
    surfaceBorehole    boolean   NOT NULL DEFAULT false,
    xCollar            double precision,
    yCollar            double precision,
    zCollar            double precision,
    uomCde             uuid,
    coordSysCde        uuid,
    xCollar2           double precision,
    yCollar2           double precision,
    zCollar2           double precision,
    uomCde2            uuid,
    coordSysCde2       uuid,
    datumXY            double precision,
    datumZ             double precision,
    startDtm           timestamp,
    endDtm             timestamp,
    phaseCde           uuid,
    farmCde            uuid,
    workingPlaceCde    uuid,
    surveyCompanyCde   uuid,
    surveyMethodCde    uuid,
    casingSize         double precision,
    casingSizeUomCde   uuid,
    casingLength       double precision,
    casingLengthUomCde uuid,
    holeDepth          double precision,
    holeDepthUomCde    uuid,
    isCapped           boolean   NOT NULL DEFAULT false,
    isMarked           boolean   NOT NULL DEFAULT false,
    isGrouted          boolean   NOT NULL DEFAULT false,
    coreLocation       text,
    remarks            text,
    plannedID          text,
    userCde            uuid,
    userDtm            timestamp NOT NULL DEFAULT now(),
    deleted            boolean   NOT NULL DEFAULT false
);

-- The collar columns as the editor reads them (spGetCollars, spGetCollars_Range).
CREATE OR REPLACE VIEW vCollars AS
SELECT c.collarCde AS "collarCde", c.boreholeID AS "boreholeID", c.boreholeOriginalID AS "boreholeOriginalID",
       c.deflectionID AS "deflectionID", c.boreholeTypeCde AS "boreholeTypeCde", bt.boreholeTypeDesc AS "boreholeTypeDesc",
       c.surfaceBorehole AS "surfaceBorehole", c.xCollar AS "xCollar", c.yCollar AS "yCollar", c.zCollar AS "zCollar",
       c.uomCde AS "uomCde", u.uomDesc AS "uomDesc", c.coordSysCde AS "coordSysCde", cs.coordSysDesc AS "coordSysDesc",
       c.xCollar2 AS "xCollar2", c.yCollar2 AS "yCollar2", c.zCollar2 AS "zCollar2",
       c.uomCde2 AS "uomCde2", u2.uomDesc AS "uomDesc2", c.coordSysCde2 AS "coordSysCde2", cs2.coordSysDesc AS "coordSysDesc2",
       c.datumXY AS "datumXY", c.datumZ AS "datumZ", c.startDtm AS "startDtm", c.endDtm AS "endDtm",
       c.phaseCde AS "phaseCde", pp.phaseDesc::text AS "phaseDesc", c.farmCde AS "farmCde", f.farmDesc AS "farmDesc",
       c.workingPlaceCde AS "workingPlaceCde", wp.workingPlaceDesc AS "workingPlaceDesc", wp.otherDesc AS "otherDesc",
       c.surveyCompanyCde AS "surveyCompanyCde", co.companyDesc AS "companyDesc",
       c.surveyMethodCde AS "surveyMethodCde", sm.surveyMethodDesc AS "surveyMethodDesc",
       c.casingSize AS "casingSize", ucs.uomDesc AS "casingSizeUomDesc",
       c.casingLength AS "casingLength", ucl.uomDesc AS "casingLengthUomDesc",
       c.holeDepth AS "holeDepth", c.holeDepthUomCde AS "holeDepthUomCde", uhd.uomDesc AS "holeDepthUomDesc",
       c.isCapped AS "isCapped", c.isMarked AS "isMarked", c.isGrouted AS "isGrouted",
       c.plannedID AS "plannedID", c.coreLocation AS "coreLocation", c.remarks AS "remarks",
       NULL::uuid AS "validationCde", NULL::text AS "validationDesc",
       c.userCde AS "userCde", us.userName AS "userDesc", c.userDtm AS "userDtm", c.deleted AS "isDeleted",
       c.casingSizeUomCde AS "casingSizeUomCde", c.casingLengthUomCde AS "casingLengthUomCde", pr.projectDesc AS "projectDesc"
FROM Collars c
LEFT JOIN BoreholeTypes bt     ON bt.boreholeTypeCde = c.boreholeTypeCde
LEFT JOIN UnitsOfMeasure u     ON u.uomCde = c.uomCde
LEFT JOIN CoordinateSystems cs ON cs.coordSysCde = c.coordSysCde
LEFT JOIN UnitsOfMeasure u2    ON u2.uomCde = c.uomCde2
LEFT JOIN CoordinateSystems cs2 ON cs2.coordSysCde = c.coordSysCde2
LEFT JOIN ProjectsPhases pp    ON pp.phaseCde = c.phaseCde
LEFT JOIN Projects pr          ON pr.projectCde = pp.projectCde
LEFT JOIN Farms f              ON f.farmCde = c.farmCde
LEFT JOIN WorkingPlaces wp     ON wp.workingPlaceCde = c.workingPlaceCde
LEFT JOIN Companies co         ON co.companyCde = c.surveyCompanyCde
LEFT JOIN SurveyMethods sm     ON sm.surveyMethodCde = c.surveyMethodCde
LEFT JOIN UnitsOfMeasure ucs   ON ucs.uomCde = c.casingSizeUomCde
LEFT JOIN UnitsOfMeasure ucl   ON ucl.uomCde = c.casingLengthUomCde
LEFT JOIN UnitsOfMeasure uhd   ON uhd.uomCde = c.holeDepthUomCde
LEFT JOIN Users us             ON us.userCde = c.userCde
WHERE NOT c.deleted;

CREATE OR REPLACE FUNCTION spGetCollars(pCollarCde uuid DEFAULT NULL, pBoreholeID text DEFAULT NULL,
                                        pBoreholeOriginalID text DEFAULT NULL, pDeflectionID text DEFAULT NULL)
RETURNS SETOF vCollars LANGUAGE sql STABLE AS $$
    SELECT * FROM vCollars v
    WHERE (pCollarCde IS NULL OR v."collarCde" = pCollarCde)
      AND (pBoreholeID IS NULL OR v."boreholeID" = pBoreholeID)
      AND (pBoreholeOriginalID IS NULL OR v."boreholeOriginalID" = pBoreholeOriginalID)
      AND (pDeflectionID IS NULL OR v."deflectionID" = pDeflectionID)
    ORDER BY v."boreholeID";
$$;

-- One page of collars in borehole order: rows pRowStart + 1 to pRowEnd; all when both are NULL.
CREATE OR REPLACE FUNCTION spGetCollars_Range(pRowStart integer DEFAULT NULL, pRowEnd integer DEFAULT NULL)
RETURNS SETOF vCollars LANGUAGE sql STABLE AS $$
    SELECT * FROM vCollars v
    ORDER BY v."boreholeID", v."collarCde"
    OFFSET GREATEST(COALESCE(pRowStart, 0), 0)
    LIMIT CASE WHEN pRowEnd IS NULL THEN NULL ELSE GREATEST(pRowEnd - GREATEST(COALESCE(pRowStart, 0), 0), 0) END;
$$;

CREATE OR REPLACE FUNCTION spInsertCollars(
    pBoreholeID text, pBoreholeOriginalID text, pDeflectionID text, pBoreholeTypeCde uuid, pSurfaceBorehole boolean,
    pXCollar double precision, pYCollar double precision, pZCollar double precision, pUomCde uuid, pCoordSysCde uuid,
    pXCollar2 double precision, pYCollar2 double precision, pZCollar2 double precision, pUomCde2 uuid, pCoordSysCde2 uuid,
    pDatumXY double precision, pDatumZ double precision, pStartDtm timestamp, pEndDtm timestamp,
    pPhaseCde uuid, pFarmCde uuid, pWorkingPlaceCde uuid, pSurveyCompanyCde uuid, pSurveyMethodCde uuid,
    pCasingSize double precision, pCasingSizeUomCde uuid, pCasingLength double precision, pCasingLengthUomCde uuid,
    pHoleDepth double precision, pHoleDepthUomCde uuid, pIsCapped boolean, pIsMarked boolean, pIsGrouted boolean,
    pCoreLocation text, pRemarks text, pPlannedID text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Collars (boreholeID, boreholeOriginalID, deflectionID, boreholeTypeCde, surfaceBorehole,
        xCollar, yCollar, zCollar, uomCde, coordSysCde, xCollar2, yCollar2, zCollar2, uomCde2, coordSysCde2,
        datumXY, datumZ, startDtm, endDtm, phaseCde, farmCde, workingPlaceCde, surveyCompanyCde, surveyMethodCde,
        casingSize, casingSizeUomCde, casingLength, casingLengthUomCde, holeDepth, holeDepthUomCde,
        isCapped, isMarked, isGrouted, coreLocation, remarks, plannedID, userCde)
    VALUES (pBoreholeID, pBoreholeOriginalID, pDeflectionID, pBoreholeTypeCde, COALESCE(pSurfaceBorehole, false),
        pXCollar, pYCollar, pZCollar, pUomCde, pCoordSysCde, pXCollar2, pYCollar2, pZCollar2, pUomCde2, pCoordSysCde2,
        pDatumXY, pDatumZ, pStartDtm, pEndDtm, pPhaseCde, pFarmCde, pWorkingPlaceCde, pSurveyCompanyCde, pSurveyMethodCde,
        pCasingSize, pCasingSizeUomCde, pCasingLength, pCasingLengthUomCde, pHoleDepth, pHoleDepthUomCde,
        COALESCE(pIsCapped, false), COALESCE(pIsMarked, false), COALESCE(pIsGrouted, false),
        pCoreLocation, pRemarks, pPlannedID, pUserCde);
$$;

CREATE OR REPLACE FUNCTION spUpdateCollars(
    pCollarCde uuid,
    pBoreholeID text, pBoreholeOriginalID text, pDeflectionID text, pBoreholeTypeCde uuid, pSurfaceBorehole boolean,
    pXCollar double precision, pYCollar double precision, pZCollar double precision, pUomCde uuid, pCoordSysCde uuid,
    pXCollar2 double precision, pYCollar2 double precision, pZCollar2 double precision, pUomCde2 uuid, pCoordSysCde2 uuid,
    pDatumXY double precision, pDatumZ double precision, pStartDtm timestamp, pEndDtm timestamp,
    pPhaseCde uuid, pFarmCde uuid, pWorkingPlaceCde uuid, pSurveyCompanyCde uuid, pSurveyMethodCde uuid,
    pCasingSize double precision, pCasingSizeUomCde uuid, pCasingLength double precision, pCasingLengthUomCde uuid,
    pHoleDepth double precision, pHoleDepthUomCde uuid, pIsCapped boolean, pIsMarked boolean, pIsGrouted boolean,
    pCoreLocation text, pRemarks text, pPlannedID text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Collars SET boreholeID = pBoreholeID, boreholeOriginalID = pBoreholeOriginalID, deflectionID = pDeflectionID,
        boreholeTypeCde = pBoreholeTypeCde, surfaceBorehole = COALESCE(pSurfaceBorehole, false),
        xCollar = pXCollar, yCollar = pYCollar, zCollar = pZCollar, uomCde = pUomCde, coordSysCde = pCoordSysCde,
        xCollar2 = pXCollar2, yCollar2 = pYCollar2, zCollar2 = pZCollar2, uomCde2 = pUomCde2, coordSysCde2 = pCoordSysCde2,
        datumXY = pDatumXY, datumZ = pDatumZ, startDtm = pStartDtm, endDtm = pEndDtm, phaseCde = pPhaseCde,
        farmCde = pFarmCde, workingPlaceCde = pWorkingPlaceCde, surveyCompanyCde = pSurveyCompanyCde,
        surveyMethodCde = pSurveyMethodCde, casingSize = pCasingSize, casingSizeUomCde = pCasingSizeUomCde,
        casingLength = pCasingLength, casingLengthUomCde = pCasingLengthUomCde, holeDepth = pHoleDepth,
        holeDepthUomCde = pHoleDepthUomCde, isCapped = COALESCE(pIsCapped, false), isMarked = COALESCE(pIsMarked, false),
        isGrouted = COALESCE(pIsGrouted, false), coreLocation = pCoreLocation, remarks = pRemarks,
        plannedID = pPlannedID, userCde = pUserCde, userDtm = now()
    WHERE collarCde = pCollarCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteCollars(pCollarCde uuid, pUserCde uuid DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE Collars SET deleted = true, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE collarCde = pCollarCde;
$$;

-- Assays and their grades.
CREATE TABLE IF NOT EXISTS Assays (
    assayCde  uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    collarCde uuid      NOT NULL REFERENCES Collars (collarCde),
    dFrom     double precision,
    dTo       double precision,
    reefCde   uuid,
    uomCde    uuid,
    userCde   uuid,
    userDtm   timestamp NOT NULL DEFAULT now(),
    deleted   boolean   NOT NULL DEFAULT false
);

CREATE TABLE IF NOT EXISTS AssaysGrades (
    gradeCde   uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    assayCde   uuid      NOT NULL REFERENCES Assays (assayCde),
    mineralCde uuid,
    gradeValue double precision,
    uomCde     uuid,
    userCde    uuid,
    userDtm    timestamp NOT NULL DEFAULT now(),
    deleted    boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetAssays(pAssayCde uuid DEFAULT NULL, pCollarCde uuid DEFAULT NULL)
RETURNS TABLE ("assayCde" uuid, "collarCde" uuid, "boreholeID" text, "dFrom" double precision, "dTo" double precision,
               "reefCde" uuid, "reefDesc" text, "uomCde" uuid, "uomDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT a.assayCde, a.collarCde, c.boreholeID, a.dFrom, a.dTo, a.reefCde, r.reefDesc, a.uomCde, u.uomDesc,
           a.userCde, a.userDtm
    FROM Assays a
    JOIN Collars c ON c.collarCde = a.collarCde AND NOT c.deleted
    LEFT JOIN Reefs r ON r.reefCde = a.reefCde
    LEFT JOIN UnitsOfMeasure u ON u.uomCde = a.uomCde
    WHERE NOT a.deleted
      AND (pAssayCde IS NULL OR a.assayCde = pAssayCde)
      AND (pCollarCde IS NULL OR a.collarCde = pCollarCde)
    ORDER BY c.boreholeID, a.dFrom;
$$;

CREATE OR REPLACE FUNCTION spInsertAssays(pCollarCde uuid, pDFrom double precision, pDTo double precision,
                                          pReefCde uuid, pUomCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Assays (collarCde, dFrom, dTo, reefCde, uomCde, userCde)
    VALUES (pCollarCde, pDFrom, pDTo, pReefCde, pUomCde, pUserCde);
$$;

CREATE OR REPLACE FUNCTION spUpdateAssays(pAssayCde uuid, pCollarCde uuid, pDFrom double precision, pDTo double precision,
                                          pReefCde uuid, pUomCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Assays SET collarCde = pCollarCde, dFrom = pDFrom, dTo = pDTo, reefCde = pReefCde, uomCde = pUomCde,
                      userCde = pUserCde, userDtm = now()
    WHERE assayCde = pAssayCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteAssays(pAssayCde uuid, pUserCde uuid DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE Assays SET deleted = true, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE assayCde = pAssayCde;
$$;

CREATE OR REPLACE FUNCTION spGetAssaysGrades(pGradeCde uuid DEFAULT NULL, pAssayCde uuid DEFAULT NULL)
RETURNS TABLE ("gradeCde" uuid, "assayCde" uuid, "collarCde" uuid, "boreholeID" text, "dFrom" double precision,
               "dTo" double precision, "mineralCde" uuid, "mineralAbbr" text, "mineralDesc" text,
               "gradeValue" double precision, "uomCde" uuid, "uomDesc" text, "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT g.gradeCde, g.assayCde, a.collarCde, c.boreholeID, a.dFrom, a.dTo, g.mineralCde, m.mineralAbbr,
           m.mineralDesc, g.gradeValue, g.uomCde, u.uomDesc, g.userCde, g.userDtm
    FROM AssaysGrades g
    JOIN Assays a ON a.assayCde = g.assayCde AND NOT a.deleted
    JOIN Collars c ON c.collarCde = a.collarCde AND NOT c.deleted
    LEFT JOIN Minerals m ON m.mineralCde = g.mineralCde
    LEFT JOIN UnitsOfMeasure u ON u.uomCde = g.uomCde
    WHERE NOT g.deleted
      AND (pGradeCde IS NULL OR g.gradeCde = pGradeCde)
      AND (pAssayCde IS NULL OR g.assayCde = pAssayCde)
    ORDER BY c.boreholeID, a.dFrom, m.mineralAbbr;
$$;

CREATE OR REPLACE FUNCTION spInsertAssaysGrades(pAssayCde uuid, pMineralCde uuid, pGradeValue double precision,
                                                pUomCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO AssaysGrades (assayCde, mineralCde, gradeValue, uomCde, userCde)
    VALUES (pAssayCde, pMineralCde, pGradeValue, pUomCde, pUserCde);
$$;

CREATE OR REPLACE FUNCTION spUpdateAssaysGrades(pGradeCde uuid, pAssayCde uuid, pMineralCde uuid,
                                                pGradeValue double precision, pUomCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE AssaysGrades SET assayCde = pAssayCde, mineralCde = pMineralCde, gradeValue = pGradeValue,
                            uomCde = pUomCde, userCde = pUserCde, userDtm = now()
    WHERE gradeCde = pGradeCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteAssaysGrades(pGradeCde uuid, pUserCde uuid DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE AssaysGrades SET deleted = true, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE gradeCde = pGradeCde;
$$;

-- Core info.
CREATE TABLE IF NOT EXISTS CoreInfo (
    coreCde              uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    collarCde            uuid      NOT NULL REFERENCES Collars (collarCde),
    dFrom                double precision,
    dTo                  double precision,
    uomCde               uuid,
    coreSize             text,
    contractorCompanyCde uuid,
    rodTypeCde           uuid,
    remarks              text,
    userCde              uuid,
    userDtm              timestamp NOT NULL DEFAULT now(),
    deleted              boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetCoreInfo(pCoreCde uuid DEFAULT NULL, pCollarCde uuid DEFAULT NULL,
                                         pBoreholeID text DEFAULT NULL, pDFrom double precision DEFAULT NULL)
RETURNS TABLE ("coreCde" uuid, "collarCde" uuid, "boreholeID" text, "dFrom" double precision, "dTo" double precision,
               "uomCde" uuid, "uomDesc" text, "coreSize" text, "contractorCompanyCde" uuid, "companyDesc" text,
               "rodTypeCde" uuid, "rodTypeDesc" text, "remarks" text, "userCde" uuid, "userDtm" timestamp,
               "isDeleted" boolean)
LANGUAGE sql STABLE AS $$
    SELECT ci.coreCde, ci.collarCde, c.boreholeID, ci.dFrom, ci.dTo, ci.uomCde, u.uomDesc, ci.coreSize,
           ci.contractorCompanyCde, co.companyDesc, ci.rodTypeCde, rt.rodTypeDesc, ci.remarks, ci.userCde,
           ci.userDtm, ci.deleted
    FROM CoreInfo ci
    JOIN Collars c ON c.collarCde = ci.collarCde AND NOT c.deleted
    LEFT JOIN UnitsOfMeasure u ON u.uomCde = ci.uomCde
    LEFT JOIN Companies co ON co.companyCde = ci.contractorCompanyCde
    LEFT JOIN RodTypes rt ON rt.rodTypeCde = ci.rodTypeCde
    WHERE NOT ci.deleted
      AND (pCoreCde IS NULL OR ci.coreCde = pCoreCde)
      AND (pCollarCde IS NULL OR ci.collarCde = pCollarCde)
      AND (pBoreholeID IS NULL OR c.boreholeID = pBoreholeID)
      AND (pDFrom IS NULL OR ci.dFrom = pDFrom)
    ORDER BY c.boreholeID, ci.dFrom;
$$;

CREATE OR REPLACE FUNCTION spInsertCoreInfo(pCollarCde uuid, pDFrom double precision, pDTo double precision, pUomCde uuid,
                                            pCoreSize text, pContractorCompanyCde uuid, pRodTypeCde uuid,
                                            pRemarks text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO CoreInfo (collarCde, dFrom, dTo, uomCde, coreSize, contractorCompanyCde, rodTypeCde, remarks, userCde)
    VALUES (pCollarCde, pDFrom, pDTo, pUomCde, pCoreSize, pContractorCompanyCde, pRodTypeCde, pRemarks, pUserCde);
$$;

CREATE OR REPLACE FUNCTION spUpdateCoreInfo(pCoreCde uuid, pCollarCde uuid, pDFrom double precision, pDTo double precision,
                                            pUomCde uuid, pCoreSize text, pContractorCompanyCde uuid, pRodTypeCde uuid,
                                            pRemarks text, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE CoreInfo SET collarCde = pCollarCde, dFrom = pDFrom, dTo = pDTo, uomCde = pUomCde, coreSize = pCoreSize,
                        contractorCompanyCde = pContractorCompanyCde, rodTypeCde = pRodTypeCde, remarks = pRemarks,
                        userCde = pUserCde, userDtm = now()
    WHERE coreCde = pCoreCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteCoreInfo(pCoreCde uuid, pUserCde uuid DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE CoreInfo SET deleted = true, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE coreCde = pCoreCde;
$$;

-- Geology.
CREATE TABLE IF NOT EXISTS Geology (
    geologyCde              uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    collarCde               uuid      NOT NULL REFERENCES Collars (collarCde),
    dFrom                   double precision,
    dTo                     double precision,
    uomCde                  uuid,
    coreBearingAngle        double precision,
    coreBearingAngleTypeCde uuid,
    reefCde                 uuid,
    lithologyCde            uuid,
    geologistCde            uuid,
    specificGravity         double precision,
    remarks                 text,
    colouringCde            uuid,
    weatheringCde           uuid,
    maxPebbleSize           double precision,
    roundnessCde            uuid,
    sortingCde              uuid,
    packingCde              uuid,
    assemblageCde           uuid,
    amount                  double precision,
    maturityCde             uuid,
    largestPebbles          double precision,
    positionCde             uuid,
    mineralTypeCde          uuid,
    maxSize                 double precision,
    occurrenceCde           uuid,
    gradingCde              uuid,
    contactCde              uuid,
    sandSiltFraction        double precision,
    unitNo                  smallint,
    stratTypeCde            uuid,
    userCde                 uuid,
    userDtm                 timestamp NOT NULL DEFAULT now(),
    deleted                 boolean   NOT NULL DEFAULT false
);

-- geologyCde1 is the geologist's person code; geologistName reads "surname, firstName".
CREATE OR REPLACE FUNCTION spGetGeology(pGeologyCde uuid DEFAULT NULL, pCollarCde uuid DEFAULT NULL)
RETURNS TABLE ("geologyCde" uuid, "collarCde" uuid, "boreholeID" text, "dFrom" double precision, "dTo" double precision,
               "uomCde" uuid, "uomDesc" text, "coreBearingAngle" double precision, "coreBearingAngleTypeCde" uuid,
               "coreBearingTypeDesc" text, "reefCde" uuid, "reefDesc" text, "reefName" text, "lithologyCde" uuid,
               "lithologyDesc" text, "geologyCde1" uuid, "surname" text, "firstName" text, "geologistName" text,
               "specificGravity" double precision, "remarks" text, "userCde" uuid, "userCde1" uuid, "userDtm" timestamp,
               "colouringDesc" text, "weatheringDesc" text, "maxPebbleSize" double precision, "roundnessDesc" text,
               "sortingDesc" text, "packingDesc" text, "assemblageDesc" text, "amount" double precision,
               "maturityDesc" text, "largestPebbles" double precision, "positionDesc" text, "mineralTypeDesc" text,
               "maxSize" double precision, "occurrenceDesc" text, "gradingDesc" text, "contactDesc" text,
               "sandSiltFraction" double precision, "unitNo" smallint, "stratDesc" text, "stratTypeCde" uuid)
LANGUAGE sql STABLE AS $$
    SELECT g.geologyCde, g.collarCde, c.boreholeID, g.dFrom, g.dTo, g.uomCde, u.uomDesc, g.coreBearingAngle,
           g.coreBearingAngleTypeCde, cb.coreBearingTypeDesc, g.reefCde, r.reefDesc, r.reefName, g.lithologyCde,
           l.lithologyDesc, g.geologistCde, p.surname, p.firstName, p.surname || ', ' || p.firstName,
           g.specificGravity, g.remarks, g.userCde, g.userCde, g.userDtm,
           pc.colouringDesc, pw.weatheringDesc, g.maxPebbleSize, pr.roundnessDesc, ps.sortingDesc, pk.packingDesc,
           pa.assemblageDesc, g.amount, pm.maturityDesc, g.largestPebbles, pp.positionDesc, mt.mineralTypeDesc,
           g.maxSize, po.occurrenceDesc, pg.gradingDesc, pt.contactDesc, g.sandSiltFraction, g.unitNo,
           COALESCE(st.stratDesc::text, ''), g.stratTypeCde
    FROM Geology g
    JOIN Collars c ON c.collarCde = g.collarCde AND NOT c.deleted
    LEFT JOIN UnitsOfMeasure u ON u.uomCde = g.uomCde
    LEFT JOIN CoreBearingAngleTypes cb ON cb.coreBearingAngleTypeCde = g.coreBearingAngleTypeCde
    LEFT JOIN Reefs r ON r.reefCde = g.reefCde
    LEFT JOIN Lithology l ON l.lithologyCde = g.lithologyCde
    LEFT JOIN Persons p ON p.personCde = g.geologistCde
    LEFT JOIN PebbleColouring pc ON pc.colouringCde = g.colouringCde
    LEFT JOIN PebbleWeathering pw ON pw.weatheringCde = g.weatheringCde
    LEFT JOIN PebbleRoundness pr ON pr.roundnessCde = g.roundnessCde
    LEFT JOIN PebbleSorting ps ON ps.sortingCde = g.sortingCde
    LEFT JOIN PebblePacking pk ON pk.packingCde = g.packingCde
    LEFT JOIN PebbleAssemblage pa ON pa.assemblageCde = g.assemblageCde
    LEFT JOIN PebbleMaturity pm ON pm.maturityCde = g.maturityCde
    LEFT JOIN PebblePosition pp ON pp.positionCde = g.positionCde
    LEFT JOIN MineralTypes mt ON mt.mineralTypeCde = g.mineralTypeCde
    LEFT JOIN PebbleOccurrence po ON po.occurrenceCde = g.occurrenceCde
    LEFT JOIN PebbleGrading pg ON pg.gradingCde = g.gradingCde
    LEFT JOIN PebbleContact pt ON pt.contactCde = g.contactCde
    LEFT JOIN StratigraphyTypes st ON st.stratTypeCde = g.stratTypeCde
    WHERE NOT g.deleted
      AND (pGeologyCde IS NULL OR g.geologyCde = pGeologyCde)
      AND (pCollarCde IS NULL OR g.collarCde = pCollarCde)
    ORDER BY c.boreholeID, g.dFrom;
$$;

CREATE OR REPLACE FUNCTION spInsertGeology(
    pCollarCde uuid, pDFrom double precision, pDTo double precision, pUomCde uuid, pCoreBearingAngle double precision,
    pCoreBearingAngleTypeCde uuid, pReefCde uuid, pLithologyCde uuid, pGeologistCde uuid,
    pSpecificGravity double precision, pRemarks text, pUserCde uuid, pColouringCde uuid, pWeatheringCde uuid,
    pMaxPebbleSize double precision, pRoundnessCde uuid, pSortingCde uuid, pPackingCde uuid, pAssemblageCde uuid,
    pAmount double precision, pMaturityCde uuid, pLargestPebbles double precision, pPositionCde uuid,
    pMineralTypeCde uuid, pMaxSize double precision, pOccurrenceCde uuid, pGradingCde uuid, pContactCde uuid,
    pSandSiltFraction double precision, pUnitNo integer, pStratTypeCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Geology (collarCde, dFrom, dTo, uomCde, coreBearingAngle, coreBearingAngleTypeCde, reefCde,
        lithologyCde, geologistCde, specificGravity, remarks, userCde, colouringCde, weatheringCde, maxPebbleSize,
        roundnessCde, sortingCde, packingCde, assemblageCde, amount, maturityCde, largestPebbles, positionCde,
        mineralTypeCde, maxSize, occurrenceCde, gradingCde, contactCde, sandSiltFraction, unitNo, stratTypeCde)
    VALUES (pCollarCde, pDFrom, pDTo, pUomCde, pCoreBearingAngle, pCoreBearingAngleTypeCde, pReefCde,
        pLithologyCde, pGeologistCde, pSpecificGravity, pRemarks, pUserCde, pColouringCde, pWeatheringCde, pMaxPebbleSize,
        pRoundnessCde, pSortingCde, pPackingCde, pAssemblageCde, pAmount, pMaturityCde, pLargestPebbles, pPositionCde,
        pMineralTypeCde, pMaxSize, pOccurrenceCde, pGradingCde, pContactCde, pSandSiltFraction, pUnitNo, pStratTypeCde);
$$;

CREATE OR REPLACE FUNCTION spUpdateGeology(
    pGeologyCde uuid,
    pCollarCde uuid, pDFrom double precision, pDTo double precision, pUomCde uuid, pCoreBearingAngle double precision,
    pCoreBearingAngleTypeCde uuid, pReefCde uuid, pLithologyCde uuid, pGeologistCde uuid,
    pSpecificGravity double precision, pRemarks text, pUserCde uuid, pColouringCde uuid, pWeatheringCde uuid,
    pMaxPebbleSize double precision, pRoundnessCde uuid, pSortingCde uuid, pPackingCde uuid, pAssemblageCde uuid,
    pAmount double precision, pMaturityCde uuid, pLargestPebbles double precision, pPositionCde uuid,
    pMineralTypeCde uuid, pMaxSize double precision, pOccurrenceCde uuid, pGradingCde uuid, pContactCde uuid,
    pSandSiltFraction double precision, pUnitNo integer, pStratTypeCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Geology SET collarCde = pCollarCde, dFrom = pDFrom, dTo = pDTo, uomCde = pUomCde,
        coreBearingAngle = pCoreBearingAngle, coreBearingAngleTypeCde = pCoreBearingAngleTypeCde, reefCde = pReefCde,
        lithologyCde = pLithologyCde, geologistCde = pGeologistCde, specificGravity = pSpecificGravity,
        remarks = pRemarks, userCde = pUserCde, userDtm = now(), colouringCde = pColouringCde,
        weatheringCde = pWeatheringCde, maxPebbleSize = pMaxPebbleSize, roundnessCde = pRoundnessCde,
        sortingCde = pSortingCde, packingCde = pPackingCde, assemblageCde = pAssemblageCde, amount = pAmount,
        maturityCde = pMaturityCde, largestPebbles = pLargestPebbles, positionCde = pPositionCde,
        mineralTypeCde = pMineralTypeCde, maxSize = pMaxSize, occurrenceCde = pOccurrenceCde,
        gradingCde = pGradingCde, contactCde = pContactCde, sandSiltFraction = pSandSiltFraction,
        unitNo = pUnitNo, stratTypeCde = pStratTypeCde
    WHERE geologyCde = pGeologyCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteGeology(pGeologyCde uuid, pUserCde uuid DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE Geology SET deleted = true, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE geologyCde = pGeologyCde;
$$;

-- Recovery.
CREATE TABLE IF NOT EXISTS Recovery (
    recoveryCde uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    collarCde   uuid      NOT NULL REFERENCES Collars (collarCde),
    dFrom       double precision,
    dTo         double precision,
    uomCde      uuid,
    coreLength  double precision,
    RQD         double precision,
    remarks     text,
    userCde     uuid,
    userDtm     timestamp NOT NULL DEFAULT now(),
    deleted     boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetRecovery(pRecoveryCde uuid DEFAULT NULL, pCollarCde uuid DEFAULT NULL,
                                         pBoreholeID text DEFAULT NULL, pDFrom double precision DEFAULT NULL)
RETURNS TABLE ("recoveryCde" uuid, "collarCde" uuid, "boreholeID" text, "dFrom" double precision, "dTo" double precision,
               "uomCde" uuid, "uomDesc" text, "coreLength" double precision, "RQD" double precision, "remarks" text,
               "userCde" uuid, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT r.recoveryCde, r.collarCde, c.boreholeID, r.dFrom, r.dTo, r.uomCde, u.uomDesc, r.coreLength, r.RQD,
           r.remarks, r.userCde, r.userDtm
    FROM Recovery r
    JOIN Collars c ON c.collarCde = r.collarCde AND NOT c.deleted
    LEFT JOIN UnitsOfMeasure u ON u.uomCde = r.uomCde
    WHERE NOT r.deleted
      AND (pRecoveryCde IS NULL OR r.recoveryCde = pRecoveryCde)
      AND (pCollarCde IS NULL OR r.collarCde = pCollarCde)
      AND (pBoreholeID IS NULL OR c.boreholeID = pBoreholeID)
      AND (pDFrom IS NULL OR r.dFrom = pDFrom)
    ORDER BY c.boreholeID, r.dFrom;
$$;

CREATE OR REPLACE FUNCTION spInsertRecovery(pCollarCde uuid, pDFrom double precision, pDTo double precision, pUomCde uuid,
                                            pCoreLength double precision, pRemarks text, pRQD double precision,
                                            pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Recovery (collarCde, dFrom, dTo, uomCde, coreLength, remarks, RQD, userCde)
    VALUES (pCollarCde, pDFrom, pDTo, pUomCde, pCoreLength, pRemarks, pRQD, pUserCde);
$$;

CREATE OR REPLACE FUNCTION spUpdateRecovery(pRecoveryCde uuid, pCollarCde uuid, pDFrom double precision,
                                            pDTo double precision, pUomCde uuid, pCoreLength double precision,
                                            pRemarks text, pRQD double precision, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Recovery SET collarCde = pCollarCde, dFrom = pDFrom, dTo = pDTo, uomCde = pUomCde, coreLength = pCoreLength,
                        remarks = pRemarks, RQD = pRQD, userCde = pUserCde, userDtm = now()
    WHERE recoveryCde = pRecoveryCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteRecovery(pRecoveryCde uuid, pUserCde uuid DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE Recovery SET deleted = true, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE recoveryCde = pRecoveryCde;
$$;

-- Stratigraphy.
CREATE TABLE IF NOT EXISTS Stratigraphy (
    stratCde          uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    collarCde         uuid      NOT NULL REFERENCES Collars (collarCde),
    dFrom             double precision,
    dTo               double precision,
    uomCde            uuid,
    stratTypeCde      uuid,
    stratificationCde uuid,
    userCde           uuid,
    userDtm           timestamp NOT NULL DEFAULT now(),
    deleted           boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetStratigraphy(pStratCde uuid DEFAULT NULL, pCollarCde uuid DEFAULT NULL,
                                             pBoreholeID text DEFAULT NULL, pDFrom double precision DEFAULT NULL)
RETURNS TABLE ("stratCde" uuid, "collarCde" uuid, "boreholeID" text, "dFrom" double precision, "dTo" double precision,
               "uomCde" uuid, "uomDesc" text, "stratTypeCde" uuid, "stratDesc" text, "stratificationDesc" text,
               "userCde" uuid, "userDtm" timestamp, "stratificationCde" uuid)
LANGUAGE sql STABLE AS $$
    SELECT s.stratCde, s.collarCde, c.boreholeID, s.dFrom, s.dTo, s.uomCde, u.uomDesc, s.stratTypeCde, st.stratDesc::text,
           sf.stratificationDesc, s.userCde, s.userDtm, s.stratificationCde
    FROM Stratigraphy s
    JOIN Collars c ON c.collarCde = s.collarCde AND NOT c.deleted
    LEFT JOIN UnitsOfMeasure u ON u.uomCde = s.uomCde
    LEFT JOIN StratigraphyTypes st ON st.stratTypeCde = s.stratTypeCde
    LEFT JOIN Stratification sf ON sf.stratificationCde = s.stratificationCde
    WHERE NOT s.deleted
      AND (pStratCde IS NULL OR s.stratCde = pStratCde)
      AND (pCollarCde IS NULL OR s.collarCde = pCollarCde)
      AND (pBoreholeID IS NULL OR c.boreholeID = pBoreholeID)
      AND (pDFrom IS NULL OR s.dFrom = pDFrom)
    ORDER BY c.boreholeID, s.dFrom;
$$;

CREATE OR REPLACE FUNCTION spInsertStratigraphy(pCollarCde uuid, pDFrom double precision, pDTo double precision,
                                                pUomCde uuid, pStratTypeCde uuid, pStratificationCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Stratigraphy (collarCde, dFrom, dTo, uomCde, stratTypeCde, stratificationCde, userCde)
    VALUES (pCollarCde, pDFrom, pDTo, pUomCde, pStratTypeCde, pStratificationCde, pUserCde);
$$;

CREATE OR REPLACE FUNCTION spUpdateStratigraphy(pStratCde uuid, pCollarCde uuid, pDFrom double precision,
                                                pDTo double precision, pUomCde uuid, pStratTypeCde uuid,
                                                pStratificationCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Stratigraphy SET collarCde = pCollarCde, dFrom = pDFrom, dTo = pDTo, uomCde = pUomCde,
                            stratTypeCde = pStratTypeCde, stratificationCde = pStratificationCde,
                            userCde = pUserCde, userDtm = now()
    WHERE stratCde = pStratCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteStratigraphy(pStratCde uuid, pUserCde uuid DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE Stratigraphy SET deleted = true, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE stratCde = pStratCde;
$$;

-- Downhole surveys.
CREATE TABLE IF NOT EXISTS SurveyDownhole (
    surveyDownholeCde    uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    collarCde            uuid      NOT NULL REFERENCES Collars (collarCde),
    depth                double precision,
    depthUOMCde          uuid,
    bearing              double precision,
    dip                  double precision,
    magneticDecl         double precision,
    isUp                 boolean   NOT NULL DEFAULT false,
    contractorCompanyCde uuid,
    userCde              uuid,
    userDtm              timestamp NOT NULL DEFAULT now(),
    deleted              boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetSurveyDownhole(pSurveyDownholeCde uuid DEFAULT NULL, pCollarCde uuid DEFAULT NULL,
                                               pBoreholeID text DEFAULT NULL)
RETURNS TABLE ("surveyDownholeCde" uuid, "collarCde" uuid, "boreholeID" text, "depth" double precision,
               "depthUOMCde" uuid, "uomDesc" text, "bearing" double precision, "dip" double precision,
               "magneticDecl" double precision, "isUp" boolean, "contractorCompanyCde" uuid, "companyDesc" text,
               "userCde" uuid, "userDesc" text, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT s.surveyDownholeCde, s.collarCde, c.boreholeID, s.depth, s.depthUOMCde, u.uomDesc, s.bearing, s.dip,
           s.magneticDecl, s.isUp, s.contractorCompanyCde, co.companyDesc, s.userCde, us.userName, s.userDtm
    FROM SurveyDownhole s
    JOIN Collars c ON c.collarCde = s.collarCde AND NOT c.deleted
    LEFT JOIN UnitsOfMeasure u ON u.uomCde = s.depthUOMCde
    LEFT JOIN Companies co ON co.companyCde = s.contractorCompanyCde
    LEFT JOIN Users us ON us.userCde = s.userCde
    WHERE NOT s.deleted
      AND (pSurveyDownholeCde IS NULL OR s.surveyDownholeCde = pSurveyDownholeCde)
      AND (pCollarCde IS NULL OR s.collarCde = pCollarCde)
      AND (pBoreholeID IS NULL OR c.boreholeID = pBoreholeID)
    ORDER BY c.boreholeID, s.depth;
$$;

-- Every survey with the interval it covers: "From" is the previous survey depth of the collar (or 0),
-- "To" its own depth. The merge finds these columns by the headers From and To.
CREATE OR REPLACE FUNCTION spGetSurveyDownholeWithFrom()
RETURNS TABLE ("surveyDownholeCde" uuid, "collarCde" uuid, "boreholeID" text, "From" double precision,
               "To" double precision, "depth" double precision, "depthUOMCde" uuid, "uomDesc" text,
               "bearing" double precision, "dip" double precision, "magneticDecl" double precision, "isUp" boolean,
               "contractorCompanyCde" uuid, "companyDesc" text, "userCde" uuid, "userDesc" text, "userDtm" timestamp)
LANGUAGE sql STABLE AS $$
    SELECT s."surveyDownholeCde", s."collarCde", s."boreholeID",
           COALESCE(lag(s."depth") OVER (PARTITION BY s."collarCde" ORDER BY s."depth"), 0), s."depth",
           s."depth", s."depthUOMCde", s."uomDesc", s."bearing", s."dip", s."magneticDecl", s."isUp",
           s."contractorCompanyCde", s."companyDesc", s."userCde", s."userDesc", s."userDtm"
    FROM spGetSurveyDownhole() s
    ORDER BY s."boreholeID", s."depth";
$$;

CREATE OR REPLACE FUNCTION spInsertSurveyDownhole(pCollarCde uuid, pDepth double precision, pDepthUOMCde uuid,
                                                  pBearing double precision, pDip double precision,
                                                  pMagneticDecl double precision, pIsUp boolean,
                                                  pContractorCompanyCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO SurveyDownhole (collarCde, depth, depthUOMCde, bearing, dip, magneticDecl, isUp,
                                contractorCompanyCde, userCde)
    VALUES (pCollarCde, pDepth, pDepthUOMCde, pBearing, pDip, pMagneticDecl, COALESCE(pIsUp, false),
            pContractorCompanyCde, pUserCde);
$$;

CREATE OR REPLACE FUNCTION spUpdateSurveyDownhole(pSurveyDownholeCde uuid, pCollarCde uuid, pDepth double precision,
                                                  pDepthUOMCde uuid, pBearing double precision, pDip double precision,
                                                  pMagneticDecl double precision, pIsUp boolean,
                                                  pContractorCompanyCde uuid, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE SurveyDownhole SET collarCde = pCollarCde, depth = pDepth, depthUOMCde = pDepthUOMCde, bearing = pBearing,
                              dip = pDip, magneticDecl = pMagneticDecl, isUp = COALESCE(pIsUp, false),
                              contractorCompanyCde = pContractorCompanyCde, userCde = pUserCde, userDtm = now()
    WHERE surveyDownholeCde = pSurveyDownholeCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteSurveyDownhole(pSurveyDownholeCde uuid, pUserCde uuid DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE SurveyDownhole SET deleted = true, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE surveyDownholeCde = pSurveyDownholeCde;
$$;

-- Desurvey data sets: which tables take part, and the saved merged and desurveyed file.
CREATE TABLE IF NOT EXISTS Desurvey (
    desurveyCde          uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    desurveyDesc         text      NOT NULL,
    useAssayTable        boolean   NOT NULL DEFAULT false,
    useCoreInfoTable     boolean   NOT NULL DEFAULT false,
    useGeologyTable      boolean   NOT NULL DEFAULT false,
    useRecoveryTable     boolean   NOT NULL DEFAULT false,
    useStratigraphyTable boolean   NOT NULL DEFAULT false,
    useSurveyTable       boolean   NOT NULL DEFAULT false,
    desurveyData         bytea,
    userCde              uuid,
    userDtm              timestamp NOT NULL DEFAULT now(),
    deleted              boolean   NOT NULL DEFAULT false
);

CREATE OR REPLACE FUNCTION spGetDesurvey(pDesurveyCde uuid DEFAULT NULL, pDesurveyDesc text DEFAULT NULL,
                                         pUserCde uuid DEFAULT NULL, pUserDesc text DEFAULT NULL,
                                         pUserDtm timestamp DEFAULT NULL)
RETURNS TABLE ("desurveyCde" uuid, "desurveyDesc" text, "userCde" uuid, "userDesc" text, "userDtm" timestamp,
               "useAssayTable" boolean, "useCoreInfoTable" boolean, "useGeologyTable" boolean,
               "useRecoveryTable" boolean, "useStratigraphyTable" boolean, "useSurveyTable" boolean)
LANGUAGE sql STABLE AS $$
    SELECT d.desurveyCde, d.desurveyDesc, d.userCde, us.userName, d.userDtm, d.useAssayTable, d.useCoreInfoTable,
           d.useGeologyTable, d.useRecoveryTable, d.useStratigraphyTable, d.useSurveyTable
    FROM Desurvey d
    LEFT JOIN Users us ON us.userCde = d.userCde
    WHERE NOT d.deleted
      AND (pDesurveyCde IS NULL OR d.desurveyCde = pDesurveyCde)
      AND (pDesurveyDesc IS NULL OR d.desurveyDesc = pDesurveyDesc)
      AND (pUserCde IS NULL OR d.userCde = pUserCde)
      AND (pUserDesc IS NULL OR us.userName = pUserDesc)
      AND (pUserDtm IS NULL OR d.userDtm = pUserDtm)
    ORDER BY d.desurveyDesc;
$$;

-- The useXTable flags arrive as 1 or 0.
CREATE OR REPLACE FUNCTION spInsertDesurvey(pDesurveyDesc text, pUseAssayTable integer, pUseCoreInfoTable integer,
                                            pUseGeologyTable integer, pUseRecoveryTable integer,
                                            pUseStratigraphyTable integer, pUseSurveyTable integer, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO Desurvey (desurveyDesc, useAssayTable, useCoreInfoTable, useGeologyTable, useRecoveryTable,
                          useStratigraphyTable, useSurveyTable, userCde)
    VALUES (pDesurveyDesc, COALESCE(pUseAssayTable, 0) <> 0, COALESCE(pUseCoreInfoTable, 0) <> 0,
            COALESCE(pUseGeologyTable, 0) <> 0, COALESCE(pUseRecoveryTable, 0) <> 0,
            COALESCE(pUseStratigraphyTable, 0) <> 0, COALESCE(pUseSurveyTable, 0) <> 0, pUserCde);
$$;

CREATE OR REPLACE FUNCTION spUpdateDesurvey(pDesurveyCde uuid, pDesurveyDesc text, pUseAssayTable integer,
                                            pUseCoreInfoTable integer, pUseGeologyTable integer,
                                            pUseRecoveryTable integer, pUseStratigraphyTable integer,
                                            pUseSurveyTable integer, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Desurvey SET desurveyDesc = pDesurveyDesc,
                        useAssayTable = COALESCE(pUseAssayTable, 0) <> 0,
                        useCoreInfoTable = COALESCE(pUseCoreInfoTable, 0) <> 0,
                        useGeologyTable = COALESCE(pUseGeologyTable, 0) <> 0,
                        useRecoveryTable = COALESCE(pUseRecoveryTable, 0) <> 0,
                        useStratigraphyTable = COALESCE(pUseStratigraphyTable, 0) <> 0,
                        useSurveyTable = COALESCE(pUseSurveyTable, 0) <> 0,
                        userCde = pUserCde, userDtm = now()
    WHERE desurveyCde = pDesurveyCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteDesurvey(pDesurveyCde uuid, pUserCde uuid DEFAULT NULL)
RETURNS void LANGUAGE sql AS $$
    UPDATE Desurvey SET deleted = true, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE desurveyCde = pDesurveyCde;
$$;

-- Stores the set's merged and desurveyed file.
CREATE OR REPLACE FUNCTION spUpdateDesurveyUploadFile(pDesurveyCde uuid, pUploadFile bytea, pUserCde uuid)
RETURNS void LANGUAGE sql AS $$
    UPDATE Desurvey SET desurveyData = pUploadFile, userCde = COALESCE(pUserCde, userCde), userDtm = now()
    WHERE desurveyCde = pDesurveyCde;
$$;

-- The set's stored file; no row when none has been saved.
CREATE OR REPLACE FUNCTION spGetDesurveyDataFile(pDesurveyCde uuid)
RETURNS TABLE ("desurveyCde" uuid, "desurveyData" bytea)
LANGUAGE sql STABLE AS $$
    SELECT d.desurveyCde, d.desurveyData FROM Desurvey d
    WHERE d.desurveyCde = pDesurveyCde AND NOT d.deleted AND d.desurveyData IS NOT NULL;
$$;

-- Data set filters: operatorType holds the operator's full list text, e.g. "Equals (=)".
CREATE TABLE IF NOT EXISTS DesurveyFilters (
    filterCde     uuid      PRIMARY KEY DEFAULT gen_random_uuid(),
    desurveyCde   uuid      NOT NULL REFERENCES Desurvey (desurveyCde),
    filterTable   text      NOT NULL,
    attributeName text,
    operatorType  text,
    filterValue   text,
    userDtm       timestamp NOT NULL DEFAULT now()
);

CREATE OR REPLACE FUNCTION spGetDesurveyFilters(pFilterCde uuid DEFAULT NULL, pDesurveyCde uuid DEFAULT NULL,
                                                pTableName text DEFAULT NULL)
RETURNS TABLE ("filterCde" uuid, "desurveyCde" uuid, "filterTable" text, "attributeName" text, "operatorType" text,
               "filterValue" text)
LANGUAGE sql STABLE AS $$
    SELECT f.filterCde, f.desurveyCde, f.filterTable, f.attributeName, f.operatorType, f.filterValue
    FROM DesurveyFilters f
    WHERE (pFilterCde IS NULL OR f.filterCde = pFilterCde)
      AND (pDesurveyCde IS NULL OR f.desurveyCde = pDesurveyCde)
      AND (pTableName IS NULL OR lower(f.filterTable) = lower(pTableName))
    ORDER BY f.userDtm, f.filterCde;
$$;

CREATE OR REPLACE FUNCTION spInsertDesurveyFilters(pDesurveyCde uuid, pFilterTable text, pAttributeName text,
                                                   pOperatorType text, pFilterValue text)
RETURNS void LANGUAGE sql AS $$
    INSERT INTO DesurveyFilters (desurveyCde, filterTable, attributeName, operatorType, filterValue)
    VALUES (pDesurveyCde, pFilterTable, pAttributeName, pOperatorType, pFilterValue);
$$;

CREATE OR REPLACE FUNCTION spUpdateDesurveyFilters(pFilterCde uuid, pDesurveyCde uuid, pFilterTable text,
                                                   pAttributeName text, pOperatorType text, pFilterValue text)
RETURNS void LANGUAGE sql AS $$
    UPDATE DesurveyFilters SET desurveyCde = pDesurveyCde, filterTable = pFilterTable, attributeName = pAttributeName,
                               operatorType = pOperatorType, filterValue = pFilterValue
    WHERE filterCde = pFilterCde;
$$;

CREATE OR REPLACE FUNCTION spDeleteDesurveyFilters(pFilterCde uuid)
RETURNS void LANGUAGE sql AS $$
    DELETE FROM DesurveyFilters WHERE filterCde = pFilterCde;
$$;

-- One project with one phase, while there is none.
INSERT INTO Projects (projectDesc, userCde)
SELECT 'Exploration', (SELECT userCde FROM Users WHERE userName = 'admin' LIMIT 1)
WHERE NOT EXISTS (SELECT 1 FROM Projects);
INSERT INTO ProjectsPhases (projectCde, phaseDesc, userCde)
SELECT p.projectCde, 'Phase 1', p.userCde
FROM (SELECT projectCde, userCde FROM Projects WHERE NOT deleted ORDER BY projectDesc LIMIT 1) p
WHERE NOT EXISTS (SELECT 1 FROM ProjectsPhases);
