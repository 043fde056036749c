# Ports and database of a run. src/Web.config and tests/App.config name the same ones.
DB_PORT=54329
DB_NAME=shopaid
FASTCGI_PORT=9089
SITE_PORT=8089
