namespace exercise4_2.My {
}
