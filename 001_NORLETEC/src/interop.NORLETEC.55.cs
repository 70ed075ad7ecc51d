using NORLETEC;
