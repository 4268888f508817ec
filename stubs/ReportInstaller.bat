#!/bin/sh
# Stand-in for ReportInstaller.bat, the installer of Microsoft's report viewer that frmNeches
# starts on the first run. The viewer's stand-in (stubs/ReportViewer.vb) is built into the
# program, so there is nothing to install: it does nothing.
exit 0
