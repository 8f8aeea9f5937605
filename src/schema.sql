-- The vetelkedo database, as the program's SQL uses it.
CREATE DATABASE IF NOT EXISTS vetelkedo CHARACTER SET utf8mb4;
USE vetelkedo;
CREATE TABLE IF NOT EXISTS kerdeskor (
    id INT AUTO_INCREMENT PRIMARY KEY,
    nev VARCHAR(255) NOT NULL
);
CREATE TABLE IF NOT EXISTS kerdesek (
    id INT AUTO_INCREMENT PRIMARY KEY,
    kor_id INT NOT NULL,
    kerdes TEXT NOT NULL,
    pont INT NOT NULL,
    jovalasz VARCHAR(255) NOT NULL,
    rosszvalasz1 VARCHAR(255) NOT NULL,
    rosszvalasz2 VARCHAR(255) NOT NULL,
    rosszvalasz3 VARCHAR(255) NOT NULL
);
CREATE TABLE IF NOT EXISTS user_score (
    id INT AUTO_INCREMENT PRIMARY KEY,
    lekerdezes_id INT NOT NULL,
    csop_id INT NOT NULL,
    pont_id INT NOT NULL,
    seged INT NOT NULL,
    valasz BOOLEAN NOT NULL
);
