-- Base de datos del programa: usuarios, permisos y registradores, el usuario de la base y el
-- administrador (id 1, login "admin", clave "admin", cifrada como la guarda el programa).
CREATE DATABASE IF NOT EXISTS asistencia CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'asistencia'@'localhost' IDENTIFIED BY 'asistencia';
GRANT SELECT, INSERT, UPDATE, DELETE ON asistencia.* TO 'asistencia'@'localhost';
USE asistencia;

CREATE TABLE IF NOT EXISTS usuarios (
    id INT AUTO_INCREMENT PRIMARY KEY,
    nombre VARCHAR(50) NOT NULL,
    apellido VARCHAR(50) NOT NULL,
    login VARCHAR(30) NOT NULL,
    pass VARCHAR(100) NOT NULL
);

CREATE TABLE IF NOT EXISTS procesos (
    id INT PRIMARY KEY,
    descripcion VARCHAR(50) NOT NULL
);

-- Una fila por usuario y proceso: ver = 1 y modifica = 0 es "Ver", ver = 0 y modifica = 1 es "ABM".
CREATE TABLE IF NOT EXISTS permisos (
    usuario INT NOT NULL,
    proceso INT NOT NULL,
    ver TINYINT NOT NULL,
    modifica TINYINT NOT NULL,
    accion VARCHAR(30) NULL,
    otorgado_por INT NULL,
    revisado_por INT NULL,
    PRIMARY KEY (usuario, proceso),
    FOREIGN KEY (usuario) REFERENCES usuarios (id) ON DELETE CASCADE,
    FOREIGN KEY (proceso) REFERENCES procesos (id)
);

CREATE TABLE IF NOT EXISTS registradores (
    id INT AUTO_INCREMENT PRIMARY KEY,
    descripcion VARCHAR(100) NOT NULL,
    numero VARCHAR(20) NOT NULL,
    ip VARCHAR(40) NOT NULL DEFAULT '',
    tcp INT NOT NULL DEFAULT 0,
    clave VARCHAR(30) NOT NULL DEFAULT '',
    modelo VARCHAR(30) NOT NULL,
    tipo_com VARCHAR(20) NOT NULL DEFAULT '',
    puerto_com VARCHAR(20) NOT NULL DEFAULT '',
    velocidad INT NOT NULL DEFAULT 0,
    archivo VARCHAR(255) NOT NULL DEFAULT '',
    activo TINYINT(1) NOT NULL DEFAULT 0
);

INSERT IGNORE INTO procesos (id, descripcion) VALUES
    (1, 'Registros'), (2, 'Registradores'), (3, 'Personas'), (4, 'Grupos'), (5, 'Justificaciones'),
    (6, 'Categorias'), (7, 'Horarios'), (8, 'Feriados'), (9, 'Usuarios'), (10, 'Comunicacion'), (11, 'Asistencia'),
    (12, 'Novedades'), (13, 'Fichadas'), (14, 'Horario del empleado'),
    (15, 'Justificaciones del empleado'), (16, 'Otros campos');

INSERT IGNORE INTO usuarios (id, nombre, apellido, login, pass) VALUES
    (1, 'Administrador', 'Sistema', 'admin', 'vlPxO7yG3DY=');

INSERT IGNORE INTO permisos (usuario, proceso, ver, modifica)
    SELECT 1, id, 0, 1 FROM procesos;
