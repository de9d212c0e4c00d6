-- The employees and the procedure that Report1 calls, for MariaDB; safe to load again.
CREATE DATABASE IF NOT EXISTS Reports;
CREATE USER IF NOT EXISTS 'reports'@'localhost' IDENTIFIED BY 'reports';
GRANT SELECT, INSERT, UPDATE, DELETE, EXECUTE ON Reports.* TO 'reports'@'localhost';
USE Reports;

CREATE TABLE IF NOT EXISTS Employees (
    EmployeeID INT NOT NULL PRIMARY KEY,
    FirstName VARCHAR(50) NOT NULL,
    LastName VARCHAR(50) NOT NULL,
    ManagerID INT NULL
);

-- The managers of one employee up the chain, nearest first.
DROP PROCEDURE IF EXISTS uspGetEmployeeManagers;
DELIMITER //
CREATE PROCEDURE uspGetEmployeeManagers(IN EmployeeID INT)
BEGIN
    WITH RECURSIVE Managers AS (
        SELECT m.EmployeeID, m.FirstName, m.LastName, m.ManagerID, 1 AS Level
        FROM Employees e JOIN Employees m ON m.EmployeeID = e.ManagerID
        WHERE e.EmployeeID = EmployeeID
        UNION ALL
        SELECT m.EmployeeID, m.FirstName, m.LastName, m.ManagerID, Managers.Level + 1
        FROM Managers JOIN Employees m ON m.EmployeeID = Managers.ManagerID
    )
    SELECT Managers.EmployeeID, Managers.FirstName, Managers.LastName FROM Managers ORDER BY Managers.Level;
END //
DELIMITER ;
