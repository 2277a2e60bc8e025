cp tests/Prueba.* src/
trap 'kill $server; rm src/Prueba.*' EXIT
dotnet build src -v q || exit 1
fastcgi-mono-server4 /applications=/:src /socket=tcp:127.0.0.1:9000 & server=$!
sleep 5
usuario=prueba$$
SCRIPT_NAME=/Prueba.aspx SCRIPT_FILENAME=src/Prueba.aspx QUERY_STRING=usuario=$usuario cgi-fcgi -bind -connect 127.0.0.1:9000
[ "$(su postgres -c "psql -tA -v u=$usuario" <<< "SELECT evento FROM eventos WHERE usuario = :'u'")" = "Cierre De Sesion" ] && echo 1 passed, 0 failed && exit
echo 0 passed, 1 failed; exit 1
