#!/bin/sh
# Builds the program, lays out its working folder so that the code's fixed c:\easyselling\ paths
# resolve there, and starts it under Mono (under Xvfb when there is no display).
set -e
cd "$(dirname "$0")/src"
dotnet build Project1.vbproj -nologo -v q
cd bin/Debug/net48
for f in Customers_sel customers_def Issues_sel Issues_def solutions_sel solutions_def outputs_sel outputs_def; do cp ../../../assets/blank.jpg "c:\\easyselling\\$f.jpg"; done
cp ../../../assets/help.html 'c:\easyselling\help.html'
cp ../../../assets/ProposalTemplate.doc 'c:\easyselling\ProposalTemplate.doc'
if [ -n "$DISPLAY" ]; then exec mono Project1.exe; else exec xvfb-run -a mono Project1.exe; fi
