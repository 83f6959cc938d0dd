# Sourced by test.sh and start.sh: builds the stand-ins and starts them on loopback with a data
# folder of their own ($DATA); they stop when the calling script ends.
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
DATA=${DATA:-$(mktemp -d)}
SQL_PORT=${SQL_PORT:-14330} WEB_PORT=${WEB_PORT:-18080} FTP_PORT=${FTP_PORT:-2121}
MAIN_CONN="Data Source=127.0.0.1,$SQL_PORT;Initial Catalog=MailSystem;User ID=sa;Password=sa"
export DATA SQL_PORT WEB_PORT FTP_PORT MAIN_CONN

gcc -shared -fPIC -O2 -o "$ROOT/stubs/kernel32/libkernel32ini.so" "$ROOT/stubs/kernel32/kernel32ini.c"
dotnet build -nologo -v q "$ROOT/stubs/SqlServer" -o "$ROOT/stubs/SqlServer/bin/out"
dotnet build -nologo -v q "$ROOT/stubs/WebServices" -o "$ROOT/stubs/WebServices/bin/out"

pids=()
stop_services() { kill "${pids[@]}" 2>/dev/null || true; }
trap stop_services EXIT
mkdir -p "$DATA/sql" "$DATA/web" "$DATA/ftp"
dotnet "$ROOT/stubs/SqlServer/bin/out/SqlServer.dll" --port "$SQL_PORT" --data "$DATA/sql" \
  --schema "MailSystem=$ROOT/001_MailSystem/sql/MailSystem.sql" \
  --schema "UyeKayitDB=$ROOT/002_UysFiltreLib/sql/UyeKayitDB.sql" > "$DATA/sql.log" 2>&1 & pids+=($!)
dotnet "$ROOT/stubs/WebServices/bin/out/WebServices.dll" --port "$WEB_PORT" --data "$DATA/web" \
  --conn "$MAIN_CONN" > "$DATA/web.log" 2>&1 & pids+=($!)
/usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p "$FTP_PORT" -d "$DATA/ftp" -w -u ftp -P ftp > "$DATA/ftp.log" 2>&1 & pids+=($!)
for port in "$SQL_PORT" "$WEB_PORT" "$FTP_PORT"; do
  for _ in $(seq 100); do (echo > "/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.2; done
done

# Points the program's settings (each outside address) at the stand-ins in a config file.
point_settings() {
  sed -i -E "s#<value>https?://[^<]*</value>#<value>http://127.0.0.1:$WEB_PORT</value>#" "$1"
}
