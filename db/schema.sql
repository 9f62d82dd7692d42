-- Tables of the ODBC data source fensalix, with the rows the program expects to find.
CREATE TABLE tbl_login (id serial PRIMARY KEY, username text, password text);
CREATE TABLE tbl_count (id int, up_id int, data_count int, key1 text, key2 text, key3 text, key4 text,
    e1 text, e2 text, e3 text, e4 text);
CREATE TABLE tbl_support (id int, support_data int);
CREATE TABLE tbl_sr (id int, main text, enter text);
CREATE TABLE tbl_cnt (newid int, cnt int, id int);
-- The program reads the sno of the last row of a plain select, so tbl_que gives its rows in the order
-- they were added even after an update: a view in id order over the table that holds them.
CREATE TABLE tbl_que_rows (id serial PRIMARY KEY, prashn text, a text, b text, c text, d text, ans int, sno int);
CREATE VIEW tbl_que AS SELECT * FROM tbl_que_rows ORDER BY id;
CREATE TABLE tbl_demo (id serial PRIMARY KEY, prashn text, a text, b text, c text, d text, ans int, sno int,
    skip int DEFAULT 0, given int DEFAULT 0, dlt int DEFAULT 1);
CREATE TABLE tbl_round (id serial PRIMARY KEY, roundname text, roundid int, userid text);
CREATE TABLE tbl_submit (id serial PRIMARY KEY, prashn text, a text, b text, c text, d text, ans int, sno int,
    skip int, given int, roundid int, userid int, c_date date, c_time text);

INSERT INTO tbl_login (username, password) VALUES ('admin', 'admin');
INSERT INTO tbl_count (id, up_id, data_count) VALUES (1, 1, 0);
INSERT INTO tbl_support (id, support_data) VALUES (1, 1);
INSERT INTO tbl_sr (id) VALUES (1);
INSERT INTO tbl_cnt (newid, cnt, id) VALUES (1, 0, 0);
