-- The MariaDB schema of the database erp: the tables and columns that the given SQL of src/ and the
-- entity classes of src/modEntities read or write, and the rows the start needs.
SET NAMES utf8mb4;
