' Each test's database is the one |DataDirectory| names, set for the whole test process by
' TestDatabase: tests that use it must run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
