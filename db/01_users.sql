-- Users and login.

CREATE TABLE IF NOT EXISTS Users (
    userCde      uuid        PRIMARY KEY DEFAULT gen_random_uuid(),
    userName     text        NOT NULL,
    userPassword text        NOT NULL,
    deleted      boolean     NOT NULL DEFAULT false,
    userDtm      timestamp   NOT NULL DEFAULT now()
);

-- Users that are not deleted, filtered by whichever argument is given; userDesc is the name as lists show it.
CREATE OR REPLACE FUNCTION spGetUsers(pUserCde uuid DEFAULT NULL, pUserName text DEFAULT NULL)
RETURNS TABLE ("userCde" uuid, "userName" text, "userDesc" text)
LANGUAGE sql STABLE AS $$
    SELECT u.userCde, u.userName, u.userName
    FROM Users u
    WHERE NOT u.deleted
      AND (pUserCde IS NULL OR u.userCde = pUserCde)
      AND (pUserName IS NULL OR u.userName = pUserName)
    ORDER BY u.userName;
$$;

-- The matching user when the stored password equals pPassword, else no row.
CREATE OR REPLACE FUNCTION spUserLogin(pUserName text, pPassword text)
RETURNS TABLE ("userCde" uuid, "userName" text)
LANGUAGE sql STABLE AS $$
    SELECT u.userCde, u.userName
    FROM Users u
    WHERE NOT u.deleted
      AND u.userName = pUserName
      AND u.userPassword = pPassword;
$$;

-- Seed user: admin / admin (stored as lowercase hex SHA-256 of the UTF-8 text).
INSERT INTO Users (userName, userPassword)
SELECT 'admin', encode(sha256(convert_to('admin', 'UTF8')), 'hex')
WHERE NOT EXISTS (SELECT 1 FROM Users WHERE userName = 'admin' AND NOT deleted);
