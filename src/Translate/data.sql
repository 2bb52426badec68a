-- Schema and first data of data.pcs, the program's database (SQLite under the OleDb stand-in).
-- Made with: rm -f data.pcs && python3 -c "import sqlite3; sqlite3.connect('data.pcs').executescript(open('data.sql').read())"
CREATE TABLE RegisteredYesNo (machcode TEXT, regikey TEXT, registeredyesno TEXT);
CREATE TABLE ProxySetting (directint TEXT, hostipno TEXT, portno TEXT, usernm TEXT, passwrd TEXT);
CREATE TABLE LangMst (LangCode TEXT, LangNm TEXT);
CREATE TABLE pidno (pidtext TEXT, pidtextno TEXT);
INSERT INTO LangMst VALUES ('en', 'English'), ('hi', 'Hindi'), ('fr', 'French'), ('de', 'German'), ('es', 'Spanish'), ('ja', 'Japanese');
INSERT INTO pidno VALUES ('0', '0'), ('1', '1'), ('2', '2'), ('3', '3'), ('4', '4'), ('5', '5'), ('6', '6'), ('7', '7'), ('8', '8'), ('9', '9'),
  ('A', '10'), ('B', '11'), ('C', '12'), ('D', '13'), ('E', '14'), ('F', '15'), ('G', '16'), ('H', '17'), ('I', '18'), ('J', '19'),
  ('K', '20'), ('L', '21'), ('M', '22'), ('N', '23'), ('O', '24'), ('P', '25'), ('Q', '26'), ('R', '27'), ('S', '28'), ('T', '29'),
  ('U', '30'), ('V', '31'), ('W', '32'), ('X', '33'), ('Y', '34'), ('Z', '35');
