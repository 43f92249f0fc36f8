-- Schema of attendancedb: every table and column the forms use, and one Active Admin user
-- (username admin, password admin) so that the first login is possible.
CREATE DATABASE IF NOT EXISTS attendancedb CHARACTER SET utf8mb4;
USE attendancedb;

CREATE TABLE IF NOT EXISTS users (
  id INT AUTO_INCREMENT PRIMARY KEY,
  fname VARCHAR(100) NOT NULL DEFAULT '',
  lname VARCHAR(100) NOT NULL DEFAULT '',
  role VARCHAR(50) NOT NULL DEFAULT '',
  status VARCHAR(20) NOT NULL DEFAULT 'Active',
  username VARCHAR(100) NOT NULL DEFAULT '',
  password VARCHAR(100) NOT NULL DEFAULT '',
  pic LONGBLOB NULL
);

CREATE TABLE IF NOT EXISTS ualt (
  id INT AUTO_INCREMENT PRIMARY KEY,
  userId INT NULL,
  type VARCHAR(50) NULL,
  action VARCHAR(255) NOT NULL DEFAULT '',
  dt DATETIME NULL
);

CREATE TABLE IF NOT EXISTS registrations (
  id INT AUTO_INCREMENT PRIMARY KEY,
  id_no VARCHAR(50) NOT NULL DEFAULT '',
  fname VARCHAR(100) NOT NULL DEFAULT '',
  mname VARCHAR(100) NOT NULL DEFAULT '',
  lname VARCHAR(100) NOT NULL DEFAULT '',
  gender VARCHAR(20) NOT NULL DEFAULT '',
  birthdate DATE NULL,
  parent_number VARCHAR(30) NOT NULL DEFAULT '',
  contact_number VARCHAR(30) NOT NULL DEFAULT '',
  section VARCHAR(50) NOT NULL DEFAULT '',
  role VARCHAR(50) NOT NULL DEFAULT '',
  status VARCHAR(20) NOT NULL DEFAULT 'Active',
  grade VARCHAR(20) NOT NULL DEFAULT '',
  room VARCHAR(50) NOT NULL DEFAULT '',
  pic LONGBLOB NULL
);

CREATE TABLE IF NOT EXISTS login_verification (
  id INT AUTO_INCREMENT PRIMARY KEY,
  registration_id INT NOT NULL,
  rfid VARCHAR(50) NOT NULL DEFAULT '',
  expiration_date DATE NULL,
  status VARCHAR(20) NOT NULL DEFAULT 'Active'
);

CREATE TABLE IF NOT EXISTS attendance (
  id INT AUTO_INCREMENT PRIMARY KEY,
  registration_id INT NOT NULL,
  date_time DATETIME NULL,
  action VARCHAR(10) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS employee (
  id INT AUTO_INCREMENT PRIMARY KEY,
  employee_no VARCHAR(50) NOT NULL DEFAULT '',
  firstname VARCHAR(100) NOT NULL DEFAULT '',
  lastname VARCHAR(100) NOT NULL DEFAULT '',
  work_email VARCHAR(150) NULL,
  last_login_date DATETIME NULL,
  last_logout_date DATETIME NULL
);

CREATE TABLE IF NOT EXISTS employee_login_verification (
  id INT AUTO_INCREMENT PRIMARY KEY,
  employee_id INT NOT NULL,
  rfid VARCHAR(50) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS attendance_time (
  id INT AUTO_INCREMENT PRIMARY KEY,
  employee_id INT NOT NULL,
  attendance_date DATE NULL,
  time_in_work DATETIME NULL,
  time_out_work DATETIME NULL,
  total_work TIME NULL,
  attendance_status VARCHAR(20) NULL
);

CREATE TABLE IF NOT EXISTS employee_attendance (
  id INT AUTO_INCREMENT PRIMARY KEY,
  employee_id INT NOT NULL,
  action VARCHAR(10) NOT NULL DEFAULT '',
  date_time DATETIME NULL,
  image_blob LONGBLOB NULL
);

INSERT INTO users (fname, lname, role, status, username, password)
SELECT 'System', 'Administrator', 'Admin', 'Active', 'admin', 'admin' FROM DUAL
WHERE NOT EXISTS (SELECT 1 FROM users WHERE username = 'admin');
