This marker stands for the precompiled page; the page itself is OP_ParameterAjaxRequest in bin/App.dll.
