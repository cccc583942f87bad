#!/bin/sh
# Stand-in for Etiq.bat, which frmEtiquetar starts beside the program after writing Etiq.txt (on Windows it
# sends Etiq.txt to the Zebra/Godex label printer). No label printer here: it hands Etiq.txt to this
# machine's default printer (CUPS; with cups-pdf as the default the page lands as a PDF file).
exec lp "$(dirname "$0")/Etiq.txt"
