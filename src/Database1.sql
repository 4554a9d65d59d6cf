-- The questions and the contestants. sqlite3 makes Database1.mdb from this file at build.
-- The forms read the Questions columns by position: 1 the question, 2 the written test's answer,
-- 3 the contestant's typed answer, 4 the seconds allowed, 5 to 7 the three options, and 8 to 10
-- "1" for the correct option and "0" for the others.
CREATE TABLE Questions (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    UserName TEXT,
    Answer TEXT,
    UsersAnswer TEXT,
    TimeAllowed INTEGER,
    UserPassword TEXT,
    UserTimer TEXT,
    UserScore1 TEXT,
    RadioTextBox1TextBox TEXT,
    RadioTextBox2TextBox TEXT,
    RadioTextBox3TextBox TEXT
);
INSERT INTO Questions (UserName, Answer, UsersAnswer, TimeAllowed, UserPassword, UserTimer, UserScore1, RadioTextBox1TextBox, RadioTextBox2TextBox, RadioTextBox3TextBox) VALUES
('What is the capital of France?', 'Paris', '', 120, 'Paris', 'Lyon', 'Marseille', '1', '0', '0'),
('How many days are there in a leap year?', '366', '', 120, '365', '366', '364', '0', '1', '0'),
('Which planet is known as the Red Planet?', 'Mars', '', 120, 'Venus', 'Jupiter', 'Mars', '0', '0', '1'),
('What is 7 multiplied by 8?', '56', '', 120, '56', '54', '64', '1', '0', '0'),
('Which is the largest ocean on Earth?', 'Pacific', '', 120, 'Atlantic', 'Pacific', 'Indian', '0', '1', '0'),
('How many sides does a hexagon have?', '6', '', 120, '5', '8', '6', '0', '0', '1'),
('What is the chemical symbol for water?', 'H2O', '', 120, 'H2O', 'CO2', 'O2', '1', '0', '0'),
('Who wrote Romeo and Juliet?', 'Shakespeare', '', 120, 'Dickens', 'Shakespeare', 'Austen', '0', '1', '0'),
('What is the boiling point of water in Celsius?', '100', '', 120, '90', '212', '100', '0', '0', '1'),
('Which is the smallest prime number?', '2', '', 120, '2', '1', '3', '1', '0', '0'),
('How many continents are there?', '7', '', 120, '6', '7', '5', '0', '1', '0'),
('What gas do plants take in from the air?', 'Carbon dioxide', '', 120, 'Oxygen', 'Nitrogen', 'Carbon dioxide', '0', '0', '1'),
('What is the square root of 81?', '9', '', 120, '9', '8', '7', '1', '0', '0'),
('Which is the longest river in Africa?', 'Nile', '', 120, 'Congo', 'Nile', 'Niger', '0', '1', '0'),
('How many minutes are there in an hour?', '60', '', 120, '100', '30', '60', '0', '0', '1'),
('Which animal is the largest mammal?', 'Blue whale', '', 120, 'Blue whale', 'Elephant', 'Giraffe', '1', '0', '0'),
('What is the freezing point of water in Celsius?', '0', '', 120, '32', '0', '-10', '0', '1', '0'),
('Which colour do you get by mixing blue and yellow?', 'Green', '', 120, 'Purple', 'Orange', 'Green', '0', '0', '1'),
('How many legs does a spider have?', '8', '', 120, '8', '6', '10', '1', '0', '0'),
('What is the capital of Japan?', 'Tokyo', '', 120, 'Kyoto', 'Tokyo', 'Osaka', '0', '1', '0'),
('How many hours are there in a day?', '24', '', 120, '12', '48', '24', '0', '0', '1'),
('Which metal is liquid at room temperature?', 'Mercury', '', 120, 'Mercury', 'Iron', 'Lead', '1', '0', '0'),
('What is 15 plus 27?', '42', '', 120, '41', '42', '43', '0', '1', '0'),
('Which planet is closest to the Sun?', 'Mercury', '', 120, 'Earth', 'Venus', 'Mercury', '0', '0', '1'),
('How many players are in a football team on the pitch?', '11', '', 120, '11', '10', '12', '1', '0', '0'),
('What is the hardest natural substance?', 'Diamond', '', 120, 'Gold', 'Diamond', 'Granite', '0', '1', '0'),
('How many weeks are there in a year?', '52', '', 120, '48', '50', '52', '0', '0', '1');
CREATE TABLE tblContacts (
    Identifier INTEGER PRIMARY KEY AUTOINCREMENT,
    UserName TEXT,
    UserPassword TEXT,
    UserTimer TEXT,
    UserScore1 TEXT
);
INSERT INTO tblContacts (UserName, UserPassword, UserTimer, UserScore1) VALUES
('alice', 'apple', '120', '7'),
('bob', 'banana', '120', '12'),
('carol', 'cherry', '120', '3');
