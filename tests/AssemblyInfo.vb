' Tests share the app-data folder setting (XDG_CONFIG_HOME) and the forms' default instances.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
