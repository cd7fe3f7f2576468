' One program run at a time: the tests share the display, the printer queue and the temp file.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
