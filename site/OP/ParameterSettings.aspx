This marker stands for the precompiled page; the page itself is ASP.op_parametersettings_aspx in bin/App.dll.
