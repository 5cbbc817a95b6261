' WinForms controls are driven from one thread at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
