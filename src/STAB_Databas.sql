-- STAB_Databas.mdb: the users who may log in, and the date the evaluation time ends.
CREATE TABLE användare (användare VARCHAR(50), lösen VARCHAR(50), email VARCHAR(50));
CREATE TABLE måndatum (måndatum DATETIME);
