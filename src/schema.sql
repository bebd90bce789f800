-- The program's databases and tables (MariaDB). Load with: mariadb < src/schema.sql
CREATE DATABASE IF NOT EXISTS bdgd CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS dda_nss CHARACTER SET utf8mb4;

-- Settings read by Get_Config.
CREATE TABLE IF NOT EXISTS bdgd.configuracoes (
  id INT AUTO_INCREMENT PRIMARY KEY,
  chave VARCHAR(100) NOT NULL UNIQUE,
  valor VARCHAR(255)
);
