#!/bin/bash
# MYNEW: my own new files (kept); other untracked files in src are others' work in progress (excluded)
MYNEW=" DiaUSBDataImport.vb DiaUSBDataImport.Designer.vb DiaUSBAllTransfers.vb DiaUSBAllTransfers.Designer.vb DiaCloudQuestions.vb DiaCloudService.vb DiaCloudServiceDetected.vb tpDeviceMod.vb FrmMain_Devices.vb My/Settings.Support.vb "
EXCL=""
for f in $(cd ../src && git ls-files --others --exclude-standard -- '*.vb'); do
  case "$MYNEW" in *" $f "*) ;; *) EXCL="$EXCL $(echo $f | tr / '\\\\')";; esac
done
export EXCL; export EXTRA="$(cat extra.txt)"
./gen.sh "$@"
dotnet build h19.vbproj 2>&1 | grep -E 'error' | sed 's/ \[.*//;s|/work/main/007_FenlaLor/src/||' | sort -u > errs.txt
for m in "$@" $MYNEW; do grep "^$m(" errs.txt; done
