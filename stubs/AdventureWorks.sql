-- A small AdventureWorks-like database for the SQL Server stand-in (SqlServerStandIn.vb), run in
-- SQLite: Person.Contact is table Contact of the attached database Person.
CREATE TABLE Person.Contact (
    ContactID INT PRIMARY KEY,
    Title TEXT,
    FirstName TEXT NOT NULL,
    LastName TEXT NOT NULL,
    EmailAddress TEXT,
    Phone TEXT,
    rowguid TEXT NOT NULL,
    ModifiedDate TEXT NOT NULL
);
INSERT INTO Person.Contact VALUES
    (1, 'Mr.', 'Gustavo', 'Achong', 'gustavo0@adventure-works.com', '398-555-0132', '6F2C1A3E-8E5B-4B7A-9C1D-0A1B2C3D4E01', '2001-08-01 00:00:00'),
    (2, 'Ms.', 'Catherine', 'Abel', 'catherine0@adventure-works.com', '747-555-0171', '6F2C1A3E-8E5B-4B7A-9C1D-0A1B2C3D4E02', '2001-08-01 00:00:00'),
    (3, 'Ms.', 'Kim', 'Abercrombie', 'kim2@adventure-works.com', '334-555-0137', '6F2C1A3E-8E5B-4B7A-9C1D-0A1B2C3D4E03', '2001-08-01 00:00:00'),
    (4, NULL, 'Humberto', 'Acevedo', 'humberto0@adventure-works.com', '599-555-0127', '6F2C1A3E-8E5B-4B7A-9C1D-0A1B2C3D4E04', '2001-08-01 00:00:00'),
    (5, 'Sra.', 'Pilar', 'Ackerman', 'pilar1@adventure-works.com', '1 (11) 500 555-0132', '6F2C1A3E-8E5B-4B7A-9C1D-0A1B2C3D4E05', '2001-08-01 00:00:00');
