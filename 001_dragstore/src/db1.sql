-- The program's data: "dotnet build" turns this schema into db1.mdb with the sqlite3 command.
CREATE TABLE drags (codedrag INTEGER PRIMARY KEY, namedrag TEXT, company TEXT, mojudy TEXT, mashmul TEXT, price TEXT);
CREATE TABLE noskhe (codenoskhe INTEGER PRIMARY KEY, name TEXT, ndoctor TEXT, nezampezeshki TEXT);
CREATE TABLE sefaresh (codesefaresh INTEGER PRIMARY KEY, codenoskhe TEXT, codedaru TEXT, tedad TEXT, nouebimeh TEXT, geymat TEXT);
CREATE TABLE user1 (usern TEXT PRIMARY KEY, pasn TEXT);
INSERT INTO user1 VALUES ('admin', 'admin');
