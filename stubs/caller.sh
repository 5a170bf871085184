#!/usr/bin/env bash
# Stand-in for the calling statistics package, a host program that is not rebuilt here.
# It starts the built program with the positional arguments that the package passes and
# prints what the program wrote.
#   stubs/caller.sh ACTION [ARGS...]   ACTION 1, 4, 3 or 7; ARGS are arguments 16 and on.
# Settings: BDT_WORK (scratch folder, default /tmp/bdt-run), BDT_VERSION (version in use,
# default 1.0, the one the stand-in change log names), BDT_LMAX (when set, another temp
# folder is needed and its path may hold at most this many characters less one).
here=$(cd "$(dirname "$0")" && pwd)
exe="$here/../src/bin/Debug/net48/BayesDiagnosticTests.exe"
work=${BDT_WORK:-/tmp/bdt-run}
mkdir -p "$work/tmp"
cp "$here/diseases.txt" "$here/tests.txt" "$work/"
rm -f "$work/settings.txt"
if [ -n "$BDT_LMAX" ]; then alt=(True "$BDT_LMAX"); else alt=(False "$work/tmp"); fi
mono "$exe" BayesDiagnosticTests "${BDT_VERSION:-1.0}" "file://$here/changelog.html" \
  "file://$here/changelog.html" "$work/donotaskmeagain.txt" \
  "$here/negative.png" "$here/positive.png" "$here/install.html" "$here/manual.pdf" \
  "$work/diseases.txt" "$work/tests.txt" "$work/settings.txt" "${alt[@]}" "$@"
rc=$?
for f in settings.txt paths.txt; do
  [ -f "$work/$f" ] && { echo "== $work/$f"; cat "$work/$f"; }
done
for f in diseases.txt tests.txt; do
  echo "== new records in $work/$f"
  tail -n +$(( $(wc -l < "$here/$f") + 1 )) "$work/$f"
done
exit $rc
