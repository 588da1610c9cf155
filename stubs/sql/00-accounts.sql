-- Stands in for the accounts of the IBM i, SQL Server and MySQL servers: the users the connection strings name.
CREATE USER IF NOT EXISTS 'YOUR_USER_ID'@'localhost', 'YOUR_USER_ID'@'%', 'cms_user'@'localhost', 'cms_user'@'%',
  'update_user'@'localhost', 'update_user'@'%', 'USERNAME_PLACEHOLDER'@'localhost', 'USERNAME_PLACEHOLDER'@'%',
  'CMSUSER'@'localhost', 'CMSUSER'@'%';
ALTER USER 'YOUR_USER_ID'@'localhost' IDENTIFIED BY 'YOUR_PASSWORD';
ALTER USER 'YOUR_USER_ID'@'%' IDENTIFIED BY 'YOUR_PASSWORD';
ALTER USER 'cms_user'@'localhost' IDENTIFIED BY 'YOUR_PASSWORD';
ALTER USER 'cms_user'@'%' IDENTIFIED BY 'YOUR_PASSWORD';
ALTER USER 'update_user'@'localhost' IDENTIFIED BY 'YOUR_PASSWORD';
ALTER USER 'update_user'@'%' IDENTIFIED BY 'YOUR_PASSWORD';
ALTER USER 'USERNAME_PLACEHOLDER'@'localhost' IDENTIFIED BY 'PASSWORD_PLACEHOLDER';
ALTER USER 'USERNAME_PLACEHOLDER'@'%' IDENTIFIED BY 'PASSWORD_PLACEHOLDER';
ALTER USER 'CMSUSER'@'localhost' IDENTIFIED BY 'CMSUSER';
ALTER USER 'CMSUSER'@'%' IDENTIFIED BY 'CMSUSER';
GRANT ALL ON *.* TO 'YOUR_USER_ID'@'localhost', 'YOUR_USER_ID'@'%', 'cms_user'@'localhost', 'cms_user'@'%',
  'update_user'@'localhost', 'update_user'@'%', 'USERNAME_PLACEHOLDER'@'localhost', 'USERNAME_PLACEHOLDER'@'%',
  'CMSUSER'@'localhost', 'CMSUSER'@'%';
FLUSH PRIVILEGES;
