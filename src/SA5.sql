-- Schema and seed rows of the program's database. The build makes SA5.accdb from this file with sqlite3.
CREATE TABLE BasicInfo (ID INTEGER PRIMARY KEY AUTOINCREMENT, Purpose TEXT, [String] TEXT);
CREATE TABLE Contact1 ([String] TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE Contact2 ([String] TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE ContactString1 ([String  #1] TEXT, [String #2] TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE ContactString2 ([String  #1] TEXT, [String #2] TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE Content1 ([String] TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE Content2 ([String] TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE ReduceQuest ([String] TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE ReduceString ([String  #1] TEXT, [String #2] TEXT, ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE SpecialCase (ID INTEGER PRIMARY KEY AUTOINCREMENT, Description TEXT, [Primary Question (Y/N)] TEXT,
    [Count] SMALLINT, [Enhance Process] TEXT, [2nd Question (Input)] TEXT, [3rd Question (Input)] TEXT, [4th Question (Input)] TEXT);

INSERT INTO BasicInfo (Purpose, [String]) VALUES
    ('Greeting', 'Hello, I am the Synthetic Auditor.'),
    ('Ask the name', 'What is your name?'),
    ('Ask the date of birth', 'What is your date of birth? Please use the format MM/DD/YY.'),
    ('After the name', 'is the name I will use. Thank you for taking part.'),
    ('Introduction', 'We will go through the work you do, one activity at a time.'),
    ('Introduction', 'I will ask a question and you answer in a few words.'),
    ('Introduction', 'Some answers are spoken, some are typed.'),
    ('Introduction', 'Along the way we look for steps that could be made shorter.'),
    ('Introduction', 'You can stop at the end of any round.'),
    ('Introduction and new round', 'Let us look at your activities.'),
    ('Any other activities (Yes/No)', 'Are there any other activities you would like to add?'),
    ('Before the age check (Yes/No)', 'Are you ready to end the session?'),
    ('Ask the age', 'To confirm, how old are you in whole years?'),
    ('Asked when not ready', 'What would you like to talk about before we end?'),
    ('Wrong age', 'That age does not match your date of birth. You entered'),
    ('Age confirmed', 'Thank you, your age is confirmed.'),
    ('Thanks with the name', 'Thank you for your time,'),
    ('Farewell before 06:00', 'It is very early. Get some rest. Goodbye.'),
    ('Farewell 06-11', 'Have a good morning. Goodbye.'),
    ('Farewell 12-17', 'Have a good afternoon. Goodbye.'),
    ('Farewell 18-22', 'Have a good evening. Goodbye.'),
    ('Farewell at 23', 'Good night. Goodbye.');

INSERT INTO Contact1 ([String]) VALUES ('I see.'), ('Thank you, that helps.'), ('Let us look at that more closely.');
INSERT INTO Contact2 ([String]) VALUES ('Good.'), ('That is useful to know.'), ('Let us go on.');
INSERT INTO ContactString1 ([String  #1], [String #2]) VALUES
    ('You said', '- please tell me more about it.'),
    ('So your answer is', '- how does that work day to day?'),
    ('About', '- what takes the most time?');
INSERT INTO ContactString2 ([String  #1], [String #2]) VALUES
    ('You mentioned', '- who else takes part in it?'),
    ('Regarding', '- what would make it easier?'),
    ('Thank you. About', '- how often does it happen?');
INSERT INTO Content1 ([String]) VALUES
    ('What is the main activity of your working day?'),
    ('Which task takes most of your time?'),
    ('What did you work on yesterday?');
INSERT INTO Content2 ([String]) VALUES
    ('What other task do you do each week?'),
    ('Which task do you find repeats the most?'),
    ('What do you do at the end of each month?');
INSERT INTO ReduceQuest ([String]) VALUES
    ('Would you like to look at another activity?'),
    ('Is there another task we should review?'),
    ('Shall we go on to the next activity?');
INSERT INTO ReduceString ([String  #1], [String #2]) VALUES
    ('Could', 'be done in less time?'),
    ('Is there a step in', 'that could be left out?'),
    ('Could someone else help with', 'now and then?');
INSERT INTO SpecialCase (Description, [Primary Question (Y/N)], [Count], [Enhance Process],
        [2nd Question (Input)], [3rd Question (Input)], [4th Question (Input)]) VALUES
    ('Meetings', 'Do you spend much of your week in meetings?', 0, 'Which meeting could be shorter?',
        'How many meetings do you attend each week?', 'Who needs to be at them?', 'What would you change about them?'),
    ('Reports', 'Do you write reports that nobody reads?', 0, 'Which report could be dropped?',
        'How long does each report take?', 'Who asks for them?', 'What would you put in their place?');
