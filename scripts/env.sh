# Sourced by run-tests.sh, start.sh and .ci/run: the environment the program and its tests run in here.
ROOT=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
export ROOT
export NUGET_PACKAGES="${NUGET_PACKAGES:-$HOME/.nuget/packages}"
export HOME="$ROOT/.run/home"
export ODBCINI="$ROOT/database/odbc.ini"
export MONO_IOMAP=all
export http_proxy=http://127.0.0.1:18080
export no_proxy=127.0.0.1,localhost
# The station's culture: Mono takes es-MX from LANG (the code formats and parses dates the Mexican way).
export LANG=es_MX.UTF-8
# The build's package restore goes to NuGet directly, not through the web stand-in's proxy.
dotnet() { env -u http_proxy dotnet "$@"; }
mkdir -p "$HOME"

# Writes the program's settings (HKCU\Software\VB and VBA Program Settings\PS2\Ini) into Mono's
# registry file store. The licence values ck and licenciateltan are never written.
seed_registry() {
    local dir="$HOME/.mono/registry/CurrentUser/software/vb and vba program settings/ps2/ini"
    mkdir -p "$dir"
    {
        echo "<values>"
        while read -r name value; do
            [ -n "$name" ] && printf '<value name="%s"\ntype="string">%s</value>\n' "$name" "$value"
        done <<VALUES
Server 127.0.0.1,14330
User ps2
Passwd ps2
passwd ps2
SMTPServer 127.0.0.1
SMTPPort 2525
SMTPFrom controlvolumetrico@estacion.example
CVAdmin admin@estacion.example
usuarioweb estacion01
pswwd portal01
urlenvio http://recepcion.example/controlvolumetrico/recibir.php
clavepemex 0000012345
enviararchivos True
VALUES
        echo "</values>"
    } > "$dir/values.xml"
}
