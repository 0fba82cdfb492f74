' The forms share default instances and the settings file, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
