' The plug-in's windows are modal and share the settings file in the current folder, so the tests
' run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
