# Site: imported by the program before the settings' function code runs. It adds nothing yet;
# functions put here are there for every field function.
