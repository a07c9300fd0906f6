-- The MariaDB schema of the database erp: the tables and columns that the given SQL of src/ and the
-- entity classes of src/modEntities read or write, and the rows the start needs.
SET NAMES utf8mb4;

-- telui (modPermisos): named authorizations and the users they are granted to.
CREATE TABLE autorizacion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL,
  descripcion VARCHAR(255) NULL,
  UNIQUE KEY uk_autorizacion_nombre (nombre)
);

CREATE TABLE usuario_autorizado (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  autorizacion_id INT NOT NULL,
  usuario_id INT NOT NULL,
  KEY ix_usuario_autorizado (autorizacion_id, usuario_id)
);
