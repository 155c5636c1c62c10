-- Banco de dados do LocalizandoDados: a tabela Customers, alguns clientes de exemplo e o usuário do programa.
CREATE DATABASE IF NOT EXISTS LocalizandoDados;
USE LocalizandoDados;

DROP TABLE IF EXISTS Customers;
CREATE TABLE Customers (
    CustomerID VARCHAR(5) PRIMARY KEY,
    CompanyName VARCHAR(40) NOT NULL,
    ContactName VARCHAR(30),
    City VARCHAR(15),
    Country VARCHAR(15)
);

INSERT INTO Customers VALUES
    ('ALVES', 'Padaria Alves', 'Marta Alves', 'Lisboa', 'Portugal'),
    ('COSTA', 'Mercado Costa', 'Mariana Costa', 'Braga', 'Portugal'),
    ('CAMPO', 'Armazem do Campo', 'Joao Campos', 'Campinas', 'Brasil'),
    ('LIMAS', 'Rio Sul Ltda', 'Marcos Lima', 'Porto Alegre', 'Brasil'),
    ('OBRIE', 'Green Isle Foods', 'Sean O''Brien', 'Dublin', 'Irlanda');

CREATE USER IF NOT EXISTS 'localizando'@'localhost' IDENTIFIED BY 'localizando';
GRANT SELECT ON LocalizandoDados.* TO 'localizando'@'localhost';
