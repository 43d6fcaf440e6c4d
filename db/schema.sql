-- Tables of the rental_system database, with the column names that the SQL in src/ uses.
CREATE DATABASE IF NOT EXISTS rental_system;
USE rental_system;

CREATE TABLE IF NOT EXISTS customer_acc (
  customer_id INT AUTO_INCREMENT PRIMARY KEY,
  firstname VARCHAR(255),
  lastname VARCHAR(255),
  username VARCHAR(255),
  password VARCHAR(255),
  email VARCHAR(255),
  address VARCHAR(255),
  contact_number VARCHAR(255),
  city VARCHAR(255)
);

CREATE TABLE IF NOT EXISTS admin_acc (
  admin_id INT AUTO_INCREMENT PRIMARY KEY,
  Username VARCHAR(255),
  Password VARCHAR(255)
);

CREATE TABLE IF NOT EXISTS inventory (
  movie_id INT AUTO_INCREMENT PRIMARY KEY,
  movie_title VARCHAR(255),
  movie_type VARCHAR(255),
  movie_actors VARCHAR(255),
  movie_director VARCHAR(255),
  movie_rate VARCHAR(255),
  qty INT,
  Date_expired DATE,
  Date_Released DATE,
  Price DECIMAL(10,2),
  Status VARCHAR(255)
);

CREATE TABLE IF NOT EXISTS rental_records (
  record_id INT AUTO_INCREMENT PRIMARY KEY,
  Transaction VARCHAR(255),
  Title VARCHAR(255),
  Details VARCHAR(255),
  Price DECIMAL(10,2),
  Quantity INT
);

CREATE TABLE IF NOT EXISTS transactions (
  transaction_id INT AUTO_INCREMENT PRIMARY KEY,
  Name_Applicant VARCHAR(255),
  TransNumber VARCHAR(255),
  CashAppli DECIMAL(10,2),
  ChangeAppli DECIMAL(10,2)
);
