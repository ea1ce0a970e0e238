' The tests share one process-wide DataDirectory (TestDatabase) and the program's default forms: run them one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
