#!/bin/sh
# Opens the help page beside this script with the desktop's viewer (the help file App.config names).
exec xdg-open "$(dirname "$0")/RiskAnalysisHelp.html"
