' The program's forms share one UI thread and one database: tests run one after another.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
