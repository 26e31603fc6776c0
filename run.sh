#!/usr/bin/env bash
# Builds and starts the programs of Security: ./run.sh db | web | api | mobile | service | build | test
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
export PATH="$PWD/stubs/vbnc:$PATH"  # Mono compiles the VB CodeFile pages with `vbnc`: the Roslyn wrapper
export MONO_PATH="$PWD/stubs/NovellLdap/bin/lib"; mkdir -p "$MONO_PATH"  # Mono's LDAP client with its closing of a connection mended (stubs/NovellLdap)
LOGS=${LOGS:-/tmp/security-logs}; mkdir -p "$LOGS"
# The code turns encrypted bytes into text with the system's default encoding, Windows-1252 on
# Windows; Mono takes it from an ISO-8859-1 locale.
export LOCPATH=$LOGS/locale
[ -d "$LOCPATH/en_US.ISO-8859-1" ] || { mkdir -p "$LOCPATH"; localedef -i en_US -f ISO-8859-1 "$LOCPATH/en_US.ISO-8859-1"; }
MOBILE_PARTS="022 011 019 023 025 026 027 036 082 086 090 mobile"
NOT_WEB_PARTS="$MOBILE_PARTS 034 006"

up() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
wait_port() { for _ in $(seq 1 240); do up "$1" && return 0; sleep 0.5; done; echo "port $1 did not open" >&2; return 1; }

# Copies the built assemblies of the given parts (and the site's own files) into a site's bin/.
site_bin() {
  local site=$1; shift; mkdir -p "$site/bin"
  for p in "$@"; do cp -u $p*/src/bin/Release/*.dll "$site/bin/" 2>/dev/null || true; done
  cp -u stubs/WebHost/bin/Release/WebHost.exe "$site"/*.compiled "$site/bin/" 2>/dev/null || true
}

build() { dotnet build Security.slnx -c Release -v q -nologo -clp:ErrorsOnly; kendo
  mono stubs/NovellLdap/bin/Release/NovellLdap.exe /usr/lib/mono/4.5/Novell.Directory.Ldap.dll "$MONO_PATH"; copy; }

# The scripts and styles the mobile views load, from the npm package kendo-ui-core when missing: its jQuery, its flat
# mobile theme, and as kendo.mobile.min.js its mobile modules and the validator the views call, each module after the
# modules its define([...]) names.
kendo() { local js=mobile/Scripts/Kendo/2013.2.1021 css=mobile/Content/Kendo/2013.2.1021 pkg seen=""
  [ -f $js/kendo.mobile.min.js ] && return 0
  pkg=$(mktemp -d); (cd "$pkg" && npm pack -q kendo-ui-core@1.0.2 >/dev/null && tar xzf kendo-ui-core-1.0.2.tgz 2>/dev/null)
  mkdir -p $js $css; cp "$pkg/package/src/jquery.min.js" $js/; cp -r "$pkg"/package/dist/styles/mobile/{kendo.mobile.flat.min.css,images} $css/
  module() { [[ " $seen " == *" $1 "* ]] && return; seen+=" $1"
    for m in $(sed -n 2p "$pkg/package/src/$1.js" | grep -o 'kendo\.[a-z.]*'); do module "$m"; done; cat "$pkg/package/src/$1.js"; }
  for m in "$pkg"/package/src/kendo.{mobile.*,validator}.js; do m=${m##*/}; module "${m%.js}"; done > $js/kendo.mobile.js
  mv $js/kendo.mobile.js $js/kendo.mobile.min.js; rm -rf "$pkg"; }

copy() {
  local web_parts="web/" n
  for d in [0-9][0-9][0-9]_*; do n=${d%%_*}; [[ " $NOT_WEB_PARTS " == *" $n "* ]] || web_parts+=" $n"; done
  site_bin web $web_parts
  markup_pages
  site_bin api 034
  site_bin mobile $MOBILE_PARTS
}

# Pages that stand as .aspx markup with a VB CodeFile (compiled by Mono at run time): each part's
# .aspx and its code file are copied to the page's URL path under web/ (part file, URL, code file).
markup() { local d="web/${2%/*}" cf; cf=$(grep -oi 'CodeFile="[^"]*"' "$1" | head -1 | cut -d'"' -f2)
  [[ $cf == "~/"* ]] && cf="web/${cf#\~/}" || cf="$d/$cf"; mkdir -p "$d"; cp -u "$1" "web/$2"; cp -u "$3" "$cf"; }
markup_pages() {
  markup 004_adminencryptionkeys/src/maintenancemode.aspx admin/encryptionkeys/maintenancemode.aspx 004_adminencryptionkeys/src/maintenancemode.aspx.vb
  markup 009_adminbackups/src/settings.aspx admin/backups/settings.aspx 009_adminbackups/src/settings.aspx.vb
  markup 012_ASP/src/admin/browserextension/default.aspx admin/browserextension/default.aspx 012_ASP/src/admin/browserextension/default.aspx.vb
  markup 013_part/src/queuedpasswordresets.aspx passwords/shared/queuedpasswordresets.aspx 013_part/src/queuedpasswordresets.aspx.vb
  markup 030_part/src/editscript.aspx passwords/scripts/editscript.aspx 030_part/src/editscript.aspx.vb
  markup 031_part/src/default.aspx admin/securityadmins/default.aspx 031_part/src/default.aspx.vb
  markup 033_part/src/useraccountlocalloginstemplate.aspx admin/users/importlocalaccounts.aspx 033_part/src/useraccountlocalloginstemplate.csv.vb
  markup 040_adminauditing/src/Default.aspx admin/auditing/default.aspx 040_adminauditing/src/default.aspx.vb
  markup 049_ASP/src/passwords/shared/emailpasswordlink.aspx passwords/shared/emailpasswordlink.aspx 049_ASP/src/passwords/shared/emailpasswordlink.aspx.vb
  markup 058_ASP/src/Default.aspx passwords/auditing/default.aspx 058_ASP/src/default.aspx.vb
  markup 062_part/src/databasesettings.aspx setup/databasesettings.aspx 062_part/src/databasesettings.aspx.vb
  markup 071_ASP/src/mobile/recyclebin.aspx mobile/recyclebin.aspx 071_ASP/src/recyclebin.aspx.vb
  mkdir -p web/masterpages; cp -u 071_ASP/src/masterpages/Mobile.Master web/masterpages/
  markup 079_part/src/viewdependencies.aspx passwords/shared/viewdependencies.aspx 079_part/src/viewdependencies.aspx.vb
  markup 081_passwordsshared/src/viewpasswordlistpermissions.aspx passwords/shared/viewpasswordlistpermissions.aspx 081_passwordsshared/src/viewpasswordlistpermissions.aspx.vb
  markup 094_part/src/duoad.aspx logins/duoad.aspx 094_part/src/duoad.aspx.vb
  markup 096_ASP/src/passwords/shared/edittbapassword.aspx passwords/shared/edittbapassword.aspx 096_ASP/src/passwords/shared/edittbapassword.aspx.vb
  markup 098_upgrades/src/DefaultHA.aspx upgrades/DefaultHA.aspx 098_upgrades/src/DefaultHA.aspx.vb
  mkdir -p web/App_Browsers; cp -u 083_ASP/src/App_Browsers/Default.browser web/App_Browsers/  # 083's browser definition
  markup 100_adminpasswords/src/bulkpermissionspasswords.aspx admin/passwords/bulkpermissionspasswords.aspx 100_adminpasswords/src/bulkpermissionspasswords.aspx.vb
}

db() {
  up 1433 && return 0
  pg_lsclusters -h 2>/dev/null | grep -q online || pg_ctlcluster 15 main start
  dotnet build stubs/SqlServer/SqlServer.csproj -c Release -v q -nologo
  runuser -u postgres -- psql -qtc "SELECT 1 FROM pg_roles WHERE rolname = 'root'" | grep -q 1 ||
    runuser -u postgres -- psql -qc "CREATE ROLE root SUPERUSER LOGIN"
  nohup dotnet stubs/SqlServer/bin/Release/SqlServer.dll --pg "Host=/var/run/postgresql;Username=root;Database=postgres" \
    --create-from database/schema.sql >"$LOGS/db.log" 2>&1 &
  echo $! >"$LOGS/db.pid"; wait_port 1433
}
# Stops the SQL Server stand-in that db() started (its pid file under LOGS).
db_stop() { local p; p=$(cat "$LOGS/db.pid" 2>/dev/null) && grep -qs SqlServer "/proc/$p/cmdline" && kill "$p" || true
  rm -f "$LOGS/db.pid"; sleep 1; }

site() { db; if [ "${NO_BUILD:-}" ]; then copy; else build; fi; LC_ALL=en_US.ISO-8859-1 LD_LIBRARY_PATH="$PWD/$1/bin" exec mono stubs/WebHost/bin/Release/WebHost.exe --root "$1" --port "$2" "${@:3}"; }

case "${1:-}" in
  db) db ;;
  build) build ;;
  web) up 389 || nohup dotnet stubs/Directory/bin/Release/Directory.dll >"$LOGS/directory.log" 2>&1 &
    site web "${PORT:-8080}" --user "${WEBHOST_USER:-SECURITY\\admin}" --app /api/=api ;;  # the API's routes too, as in one IIS site
  api) site api "${PORT:-8081}" --user "${WEBHOST_USER:-SECURITY\\admin}" ;;
  mobile) db; [ "${NO_BUILD:-}" ] || build
    up 25 || nohup dotnet stubs/Smtp/bin/Release/Smtp.dll >"$LOGS/smtp.log" 2>&1 &
    up 389 || nohup dotnet stubs/Directory/bin/Release/Directory.dll >"$LOGS/directory.log" 2>&1 &
    # The SafeNet agent's registry values (the stand-in writes them), and a trust store that holds the stand-ins' new certificate.
    export MONO_REGISTRY_PATH=$LOGS/registry XDG_CONFIG_HOME=$LOGS/config
    up 8093 || { nohup dotnet stubs/TwoFactor/bin/Release/TwoFactor.dll --cert "$LOGS/localhost.pem" >"$LOGS/twofactor.log" 2>&1 &
      wait_port 8093; rm -rf "$XDG_CONFIG_HOME/.mono"; cert-sync --quiet --user "$LOGS/localhost.pem"; }
    NO_BUILD=1 site mobile "${PORT:-8082}" ;;
  db-reset) db_stop
    pg_lsclusters -h 2>/dev/null | grep -q online || pg_ctlcluster 15 main start
    runuser -u postgres -- psql -qc "DROP DATABASE IF EXISTS passwordstate WITH (FORCE)"; db ;;
  service) db; [ "${NO_BUILD:-}" ] || build
    up 25 || nohup dotnet stubs/Smtp/bin/Release/Smtp.dll >"$LOGS/smtp.log" 2>&1 &
    up 389 || nohup dotnet stubs/Directory/bin/Release/Directory.dll >"$LOGS/directory.log" 2>&1 &
    ss -lun | grep -q '127.0.0.1:514 ' || nohup dotnet stubs/Syslog/bin/Release/Syslog.dll >"$LOGS/syslog-standin.log" 2>&1 &
    LC_ALL=en_US.ISO-8859-1 MONO_EVENTLOG_TYPE=local:$LOGS/eventlog exec mono 006_PasswordstateService/src/bin/Release/006_PasswordstateService.exe ;;
  test) build; db_stop
    # The tests start from a database made anew from database/schema.sql.
    pg_lsclusters -h 2>/dev/null | grep -q online || pg_ctlcluster 15 main start
    runuser -u postgres -- psql -qc "DROP DATABASE IF EXISTS passwordstate WITH (FORCE)"
    db; rc=0; for t in tests/*/*.??proj; do NO_BUILD=1 dotnet test "$t" -nologo || rc=1; done; exit $rc ;;
  *) echo "usage: ./run.sh db|web|api|mobile|service|build|test" >&2; exit 2 ;;
esac
