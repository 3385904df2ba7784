#!/usr/bin/env bash
# Builds Panel.sln (Release) and lays out the web root in out/www: bin/ with every project's
# output and one .compiled marker per compiled page, master, control, theme and application class,
# Web.config, PrecompiledApp.config and the theme's stylesheets (from web/).
set -euo pipefail
cd "$(dirname "$0")"
www=${PANEL_WWW:-$PWD/out/www}

dotnet build Panel.sln -c Release -nologo "$@"

rm -rf "$www" && mkdir -p "$www/bin"
: > "$www.files"
cp -r web/. "$www/"
mkdir -p "$www/Temp"   # the combined stylesheets' cache (CssCombine.ashx)
sed -i "s|@BIN@|$www/bin|" "$www/Web.config"

# The solution's projects (tests aside): their output goes to bin/, their compiled classes get markers.
projects=$(awk -F'"' '/^Project\(/ && $6 ~ /proj$/ { gsub(/\\/, "/", $6); print $6 }' Panel.sln | grep -v '^tests/' || true)
for proj in $projects; do
  dir=$(dirname "$proj")
  cp -r "$dir/bin/Release/." "$www/bin/"
  asm=$(sed -n 's|.*<AssemblyName>\(.*\)</AssemblyName>.*|\1|p' "$proj" | head -1)
  root_ns=$(sed -n 's|.*<RootNamespace>\(.*\)</RootNamespace>.*|\1|p' "$proj" | head -1)
  case $proj in *.csproj) root_ns= ;; esac   # C# puts no root namespace before the namespaces
  # The files the project compiles (globs expanded).
  files=$(sed -n 's|.*<Compile Include="\([^"]*\)".*|\1|p' "$proj" | tr '\\' '/' |
    (shopt -s globstar nullglob; cd "$dir" && while read -r f; do for g in $f; do echo "$dir/$g"; done; done))
  [ -n "$files" ] || continue
  echo "$files" >> "$www.files"
  # Each compiled class in namespace ASP with its virtual path: a page, master or control sets
  # AppRelativeVirtualPath in its constructor, a theme names its folder, the application class
  # inherits HttpApplication. Prints "virtualPath assembly type".
  echo "$files" | xargs -d '\n' awk -v asm="${asm:-$(basename "${proj%.*}")}" -v root="$root_ns" '
    FNR == 1 { ns = ""; cls = ""; dir = 0 }
    { sub(/\r$/, "") }
    /^[ \t]*[Nn]amespace / { ns = $2; sub(/\{$/, "", ns); ns = ns ~ /^Global\./ ? substr(ns, 8) : (root != "" ? root "." ns : ns) }
    /^[ \t]*End Namespace/ { ns = "" }
    match($0, /^[ \t]*([A-Za-z]+[ \t]+)*[Cc]lass[ \t]+\[?[A-Za-z0-9_]+/) {
      cls = substr($0, RSTART, RLENGTH); sub(/.*[Cc]lass[ \t]+\[?/, "", cls); type = ns "." cls }
    ns != "ASP" { next }
    /AppRelativeVirtualPath = "~\// { split($0, q, "\""); emit(substr(q[2], 2)) }
    /Inherits (System\.Web\.)?HttpApplication[ \t]*$/ { emit("/global.asax") }
    /AppRelativeTemplateSourceDirectory/ { dir = 1 }
    dir && /Return "~?\/App_Themes\/[^"]+\/"/ { split($0, q, "\""); p = q[2]; sub(/^~/, "", p); sub(/\/$/, "", p); emit(p); dir = 0 }
    function emit(path) { print path, asm, type }'
done > "$www.compiled"

dups=$(awk '{ print tolower($1) }' "$www.compiled" | sort | uniq -d)
[ -z "$dups" ] || { echo "build.sh: more than one compiled class for: $dups" >&2; exit 1; }
while read -r path asm type; do
  echo "<preserve resultType=\"3\" virtualPath=\"$path\" hash=\"1\" filehash=\"1\" flags=\"110000\" assembly=\"$asm\" type=\"$type\"><filedeps></filedeps></preserve>" \
    > "$www/bin/$(basename "$path").$type.compiled"
  # A page also gets a placeholder file, so the host finds a folder's default page (/ is /Default.aspx).
  case $path in *.aspx) mkdir -p "$www$(dirname "$path")" && echo "Precompiled page: see bin/" > "$www$path" ;; esac
done < "$www.compiled"

# Every stylesheet a compiled class links (the theme's), empty where web/ has none.
for f in $(grep -oh '"~/App_Themes/[^"]*\.css"' $(cat "$www.files") | tr -d '"~' | sort -u); do
  mkdir -p "$(dirname "$www$f")" && touch "$www$f"
done
echo "build.sh: $(wc -l < "$www.compiled") compiled classes; web root: $www"
