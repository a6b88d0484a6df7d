' The forms share default instances and the program's folder: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
