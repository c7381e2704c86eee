-- The code's MySQL user (MySqlMoudule: root with its password). MariaDB, run as its root:
--   mysql < users.sql
-- MariaDB takes a login from 127.0.0.1 as root@localhost, so that user keeps its socket login and
-- gains the code's password.
ALTER USER 'root'@'localhost' IDENTIFIED VIA unix_socket OR mysql_native_password USING PASSWORD('<password>');
FLUSH PRIVILEGES;
