#!/bin/sh
# Builds the program and its tests, lays out the working folder as start.sh does, and runs the tests under Xvfb.
set -e
cd "$(dirname "$0")"
dotnet build tests/Tests.vbproj -nologo -v q
cd tests/bin/Debug/net48
rm -f 'C:\EasySelling\EasySelling.mdb' Book*.txt Document*.txt Presentation*.txt
for f in Customers_sel customers_def Issues_sel Issues_def solutions_sel solutions_def outputs_sel outputs_def; do cp ../../../../src/assets/blank.jpg "c:\\easyselling\\$f.jpg"; done
cp ../../../../src/assets/help.html 'c:\easyselling\help.html'
cp ../../../../src/assets/ProposalTemplate.doc 'c:\easyselling\ProposalTemplate.doc'
xvfb-run -a mono Tests.exe
