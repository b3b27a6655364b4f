-- Schema of Security.db; start.sh applies it when the database is missing.
CREATE TABLE SecurityAdmins (
    UserID TEXT NOT NULL PRIMARY KEY COLLATE NOCASE, -- an account name or a security group's name
    FirstName TEXT,                                  -- empty for a security group
    Surname TEXT,
    Roles TEXT NOT NULL DEFAULT ''                   -- the values of the role nodes, comma separated
);
CREATE TABLE SecurityGroupMembers (
    SecurityGroup TEXT NOT NULL COLLATE NOCASE,
    UserID TEXT NOT NULL COLLATE NOCASE,
    PRIMARY KEY (SecurityGroup, UserID)
);
