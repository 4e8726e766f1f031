-- The economic_growth database: its tables and first data.
CREATE TABLE department (ID INTEGER PRIMARY KEY, department TEXT);
CREATE TABLE registration (ID INTEGER PRIMARY KEY, username TEXT, password TEXT, role TEXT, department TEXT, date_created TEXT);
CREATE TABLE users (ID INTEGER PRIMARY KEY, role TEXT);
CREATE TABLE economic_data (date_created TEXT, title TEXT, department TEXT, description TEXT);

INSERT INTO department (department) VALUES ('Admin'), ('Petroleum'), ('Agriculture'), ('Transportation'), ('Internal Revenue'), ('Import and Export'), ('Tourism');
INSERT INTO users (role) SELECT department FROM department ORDER BY ID;
INSERT INTO registration VALUES (1, 'admin', 'admin', 'Admin', 'Admin', '8/1/2026');
